' A typed DataTable nested in the DsProAgyBo dataset, holding fourteen required columns whose rows
' are keyed on EffectiveDate, qAgentComCategory and qUTFComCategory together. The public
' constructor runs InitClass, which builds the columns, the key and the length limits and fills
' the column fields. The deserializing constructor and Clone get their columns from the base class
' instead, so they call InitVars to re-bind those fields by column name. The base row-event
' overrides pass each change on to a matching typed event, so handlers receive the typed row.
Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentUTFTrailerCommCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentUTFTrailerCommCalsavoRow)
        
        ''' <summary>
        ''' Each column field below is set either by InitClass, which creates the column, or by
        ''' InitVars, which looks it up by name. Until one of them runs, the field is Nothing and
        ''' its Column property returns Nothing.
        ''' </summary>
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field and the two around it form the three-part key set up in InitClass. FindBy
        ''' takes its arguments in the same order.
        ''' </summary>
        Private columnqAgentComCategory As Global.System.Data.DataColumn
        
        Private columnqUTFComCategory As Global.System.Data.DataColumn
        
        Private columnqTrailerComType As Global.System.Data.DataColumn
        
        Private columnBaseFlag As Global.System.Data.DataColumn
        
        Private columnTrailerRate As Global.System.Data.DataColumn
        
        Private columnThreshold As Global.System.Data.DataColumn
        
        Private columnThTrailerRate As Global.System.Data.DataColumn
        
        Private columnEPF_BaseFlag As Global.System.Data.DataColumn
        
        Private columnEPF_TrailerRate As Global.System.Data.DataColumn
        
        Private columnEPF_Threshold As Global.System.Data.DataColumn
        
        Private columnEPF_ThTrailerRate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a complete, empty table. TableName is set first, and InitClass then adds all
        ''' columns and constraints between BeginInit and EndInit. EndInit completes any setup that
        ''' BeginInit deferred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgentUTFTrailerCommCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the source's own dataset. A value that
            ' matches is left to follow whatever dataset this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name. So two
            ' CultureInfo objects for the same culture count as equal and nothing is copied.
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
        ''' Deserialization path. The base constructor restores the columns, rows and constraints
        ''' from info, but the column fields are not part of that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this step, every Column property would return Nothing after the table is
            ' deserialized.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentComCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFComCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrailerComTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrailerComType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrailerRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrailerRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThTrailerRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThTrailerRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPF_BaseFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPF_BaseFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPF_TrailerRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPF_TrailerRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPF_ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPF_Threshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPF_ThTrailerRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPF_ThTrailerRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows. That includes rows marked Deleted and not yet accepted, but
        ''' not rows from New_AgentUTFTrailerCommCalsavoRow that were never added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentUTFTrailerCommCalsavoRow
            Get
                ' The index is zero-based, and an index outside 0 to Count-1 throws from the Rows
                ' collection. The cast works because NewRowFromBuilder makes every row in this
                ' table the typed row class.
                Return CType(Me.Rows(index),_AgentUTFTrailerCommCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides near the end of this class. Each
        ''' fires after the matching base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentUTFTrailerCommCalsavoRowChanging As _AgentUTFTrailerCommCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentUTFTrailerCommCalsavoRowChanged As _AgentUTFTrailerCommCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentUTFTrailerCommCalsavoRowDeleting As _AgentUTFTrailerCommCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentUTFTrailerCommCalsavoRowDeleted As _AgentUTFTrailerCommCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentUTFTrailerCommCalsavoRow(ByVal row As _AgentUTFTrailerCommCalsavoRow)
            ' Adds a row the caller has already filled in. It throws if the row belongs to another
            ' table or is already in one. It also throws if the row has a null in any column, or
            ' if it repeats an existing key.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The arguments are taken in column order and become the new row's ItemArray. For example,
        ''' a qAgentComCategory of six characters exceeds its MaxLength of 5 and is rejected when
        ''' ItemArray is set, before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentUTFTrailerCommCalsavoRow(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal qUTFComCategory As String, ByVal qTrailerComType As String, ByVal BaseFlag As Short, ByVal TrailerRate As Decimal, ByVal Threshold As Decimal, ByVal ThTrailerRate As Decimal, ByVal EPF_BaseFlag As Short, ByVal EPF_TrailerRate As Decimal, ByVal EPF_Threshold As Decimal, ByVal EPF_ThTrailerRate As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentUTFTrailerCommCalsavoRow
            Dim row_AgentUTFTrailerCommCalsavoRow As _AgentUTFTrailerCommCalsavoRow = CType(Me.NewRow,_AgentUTFTrailerCommCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {EffectiveDate, qAgentComCategory, qUTFComCategory, qTrailerComType, BaseFlag, TrailerRate, Threshold, ThTrailerRate, EPF_BaseFlag, EPF_TrailerRate, EPF_Threshold, EPF_ThTrailerRate, KeyInBy, KeyInDate}
            row_AgentUTFTrailerCommCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked here. Suppose a row has the same EffectiveDate and the same
            ' two categories as an existing row, but a different qTrailerComType. Rows.Add still
            ' throws, because qTrailerComType is not part of the key, and the row is never
            ' returned.
            Me.Rows.Add(row_AgentUTFTrailerCommCalsavoRow)
            Return row_AgentUTFTrailerCommCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key that InitClass defines. The values must be given
        ''' as date, agent category, then UTF category, matching the key's column order. It returns
        ''' Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEffectiveDateqAgentComCategoryqUTFComCategory(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal qUTFComCategory As String) As _AgentUTFTrailerCommCalsavoRow
            ' String parts of the key are compared under the table's CaseSensitive setting. With
            ' the default of False, a stored category "ab" is found by a search for "AB".
            Return CType(Me.Rows.Find(New Object() {EffectiveDate, qAgentComCategory, qUTFComCategory}),_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without any rows and places it in the instance that
        ''' CreateInstance supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AgentUTFTrailerCommCalsavoDataTable = CType(MyBase.Clone,_AgentUTFTrailerCommCalsavoDataTable)
            ' This re-binds the clone's column fields by name to the columns the clone actually
            ' holds. Without it, the Column properties could point at column objects other than
            ' the clone's own.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' This lets base operations that create a copy of the table, such as Clone, produce this
        ''' typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentUTFTrailerCommCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every column field by name. A name that is absent leaves that field Nothing and
        ''' raises no error, so these names must stay the same as the ones used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnqUTFComCategory = MyBase.Columns("qUTFComCategory")
            Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
            Me.columnBaseFlag = MyBase.Columns("BaseFlag")
            Me.columnTrailerRate = MyBase.Columns("TrailerRate")
            Me.columnThreshold = MyBase.Columns("Threshold")
            Me.columnThTrailerRate = MyBase.Columns("ThTrailerRate")
            Me.columnEPF_BaseFlag = MyBase.Columns("EPF_BaseFlag")
            Me.columnEPF_TrailerRate = MyBase.Columns("EPF_TrailerRate")
            Me.columnEPF_Threshold = MyBase.Columns("EPF_Threshold")
            Me.columnEPF_ThTrailerRate = MyBase.Columns("EPF_ThTrailerRate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls sets each column's ItemArray index. The constructor
            ' overload of Add_AgentUTFTrailerCommCalsavoRow depends on that order.
            Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnqUTFComCategory = New Global.System.Data.DataColumn("qUTFComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFComCategory)
            Me.columnqTrailerComType = New Global.System.Data.DataColumn("qTrailerComType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrailerComType)
            Me.columnBaseFlag = New Global.System.Data.DataColumn("BaseFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFlag)
            Me.columnTrailerRate = New Global.System.Data.DataColumn("TrailerRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerRate)
            Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold)
            Me.columnThTrailerRate = New Global.System.Data.DataColumn("ThTrailerRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThTrailerRate)
            Me.columnEPF_BaseFlag = New Global.System.Data.DataColumn("EPF_BaseFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPF_BaseFlag)
            Me.columnEPF_TrailerRate = New Global.System.Data.DataColumn("EPF_TrailerRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPF_TrailerRate)
            Me.columnEPF_Threshold = New Global.System.Data.DataColumn("EPF_Threshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPF_Threshold)
            Me.columnEPF_ThTrailerRate = New Global.System.Data.DataColumn("EPF_ThTrailerRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPF_ThTrailerRate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' Passing true makes this constraint the table's PrimaryKey, which FindBy relies on.
            ' Two rows with the same date and the same two categories cannot both be in the table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEffectiveDate, Me.columnqAgentComCategory, Me.columnqUTFComCategory}, true))
            ' Every column in the table is required. A row with a null in any column fails when it
            ' is added or changed.
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnqAgentComCategory.AllowDBNull = false
            ' This limit and the other MaxLength settings are checked when a value is assigned.
            ' With a limit of 5, the value "ABCDE" is accepted and "ABCDEF" throws.
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnqUTFComCategory.AllowDBNull = false
            Me.columnqUTFComCategory.MaxLength = 15
            Me.columnqTrailerComType.AllowDBNull = false
            Me.columnqTrailerComType.MaxLength = 3
            Me.columnBaseFlag.AllowDBNull = false
            Me.columnTrailerRate.AllowDBNull = false
            Me.columnThreshold.AllowDBNull = false
            Me.columnThTrailerRate.AllowDBNull = false
            Me.columnEPF_BaseFlag.AllowDBNull = false
            Me.columnEPF_TrailerRate.AllowDBNull = false
            Me.columnEPF_Threshold.AllowDBNull = false
            Me.columnEPF_ThTrailerRate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' The longest KeyInBy value allowed is 50 characters.
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentUTFTrailerCommCalsavoRow() As _AgentUTFTrailerCommCalsavoRow
            ' The new row stays detached until it is passed to Add_AgentUTFTrailerCommCalsavoRow.
            ' Until then it is not counted, not found by FindBy, and not checked against the key.
            Return CType(Me.NewRow,_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow build the typed row. The casts in New_AgentUTFTrailerCommCalsavoRow
            ' and Add_AgentUTFTrailerCommCalsavoRow depend on it.
            Return New _AgentUTFTrailerCommCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so it matches what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs before the typed event. Listeners on the base RowChanged event
        ''' therefore see a change before the typed listeners do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _AgentUTFTrailerCommCalsavoRowChanged(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before a change is committed. An exception thrown by a handler of
        ''' either event stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _AgentUTFTrailerCommCalsavoRowChanging(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row passed to handlers is already marked Deleted at this point, so reading its
        ''' current values throws. Its original values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _AgentUTFTrailerCommCalsavoRowDeleted(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted. A handler can still read the row's current
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _AgentUTFTrailerCommCalsavoRowDeleting(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Differs from calling Delete on the row: the row leaves the collection at once, so no
        ''' pending deletion is kept for a later update. The Deleting and Deleted events still fire.
        ''' The row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentUTFTrailerCommCalsavoRow(ByVal row As _AgentUTFTrailerCommCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
