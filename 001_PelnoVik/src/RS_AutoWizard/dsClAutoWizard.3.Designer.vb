Option Strict Off
Option Explicit On

Namespace RS_AutoWizard
Partial Public Class dsClAutoWizard
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AutoWizardGroupDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AutoWizardGroupRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClAutoWizard = New dsClAutoWizard()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AutoWizardGroupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AutoWizardFieldDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AutoWizardFieldRow)
        
        Private columnAWF_ID As Global.System.Data.DataColumn
        
        Private columnAWF_Title As Global.System.Data.DataColumn
        
        Private columnAWF_FieldName As Global.System.Data.DataColumn
        
        Private columnAWF_AWFT_ID As Global.System.Data.DataColumn
        
        Private columnAWF_Editable As Global.System.Data.DataColumn
        
        Private columnAWF_Viewable As Global.System.Data.DataColumn
        
        Private columnAWF_Insertable As Global.System.Data.DataColumn
        
        Private columnAWF_Required As Global.System.Data.DataColumn
        
        Private columnAWF_Format As Global.System.Data.DataColumn
        
        Private columnAWF_AWG_ID As Global.System.Data.DataColumn
        
        Private columnAWF_ToolTip As Global.System.Data.DataColumn
        
        Private columnAWF_VisibleGrid As Global.System.Data.DataColumn
        
        Private columnAWF_Special As Global.System.Data.DataColumn
        
        Private columnAWF_FilterCondition As Global.System.Data.DataColumn
        
        Private columnAWF_ValidationInsert As Global.System.Data.DataColumn
        
        Private columnAWF_ValidationUpdate As Global.System.Data.DataColumn
        
        Private columnAWF_DefaultValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AutoWizardField"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_AWFT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_AWFT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_EditableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Editable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_ViewableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Viewable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_InsertableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Insertable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Required
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Format
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_AWG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_AWG_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_ToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_ToolTip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_VisibleGridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_VisibleGrid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_Special
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_FilterConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_FilterCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_ValidationInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_ValidationInsert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_ValidationUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_ValidationUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWF_DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWF_DefaultValue
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AutoWizardFieldRow
            Get
                Return CType(Me.Rows(index),_AutoWizardFieldRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AutoWizardFieldRowChanging As _AutoWizardFieldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AutoWizardFieldRowChanged As _AutoWizardFieldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AutoWizardFieldRowDeleting As _AutoWizardFieldRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AutoWizardFieldRowDeleted As _AutoWizardFieldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AutoWizardFieldRow(ByVal row As _AutoWizardFieldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AutoWizardFieldRow( _
                    ByVal AWF_Title As String,  _
                    ByVal AWF_FieldName As String,  _
                    ByVal AWF_AWFT_ID As Integer,  _
                    ByVal AWF_Editable As Integer,  _
                    ByVal AWF_Viewable As Integer,  _
                    ByVal AWF_Insertable As Integer,  _
                    ByVal AWF_Required As Integer,  _
                    ByVal AWF_Format As String,  _
                    ByVal AWF_AWG_ID As Integer,  _
                    ByVal AWF_ToolTip As String,  _
                    ByVal AWF_VisibleGrid As Integer,  _
                    ByVal AWF_Special As String,  _
                    ByVal AWF_FilterCondition As String,  _
                    ByVal AWF_ValidationInsert As String,  _
                    ByVal AWF_ValidationUpdate As String,  _
                    ByVal AWF_DefaultValue As String) As _AutoWizardFieldRow
            Dim rowAutoWizardFieldRow As _AutoWizardFieldRow = CType(Me.NewRow,_AutoWizardFieldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AWF_Title, AWF_FieldName, AWF_AWFT_ID, AWF_Editable, AWF_Viewable, AWF_Insertable, AWF_Required, AWF_Format, AWF_AWG_ID, AWF_ToolTip, AWF_VisibleGrid, AWF_Special, AWF_FilterCondition, AWF_ValidationInsert, AWF_ValidationUpdate, AWF_DefaultValue}
            rowAutoWizardFieldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAutoWizardFieldRow)
            Return rowAutoWizardFieldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAWF_ID(ByVal AWF_ID As Integer) As _AutoWizardFieldRow
            Return CType(Me.Rows.Find(New Object() {AWF_ID}),_AutoWizardFieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AutoWizardFieldDataTable = CType(MyBase.Clone,_AutoWizardFieldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AutoWizardFieldDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAWF_ID = MyBase.Columns("AWF_ID")
            Me.columnAWF_Title = MyBase.Columns("AWF_Title")
            Me.columnAWF_FieldName = MyBase.Columns("AWF_FieldName")
            Me.columnAWF_AWFT_ID = MyBase.Columns("AWF_AWFT_ID")
            Me.columnAWF_Editable = MyBase.Columns("AWF_Editable")
            Me.columnAWF_Viewable = MyBase.Columns("AWF_Viewable")
            Me.columnAWF_Insertable = MyBase.Columns("AWF_Insertable")
            Me.columnAWF_Required = MyBase.Columns("AWF_Required")
            Me.columnAWF_Format = MyBase.Columns("AWF_Format")
            Me.columnAWF_AWG_ID = MyBase.Columns("AWF_AWG_ID")
            Me.columnAWF_ToolTip = MyBase.Columns("AWF_ToolTip")
            Me.columnAWF_VisibleGrid = MyBase.Columns("AWF_VisibleGrid")
            Me.columnAWF_Special = MyBase.Columns("AWF_Special")
            Me.columnAWF_FilterCondition = MyBase.Columns("AWF_FilterCondition")
            Me.columnAWF_ValidationInsert = MyBase.Columns("AWF_ValidationInsert")
            Me.columnAWF_ValidationUpdate = MyBase.Columns("AWF_ValidationUpdate")
            Me.columnAWF_DefaultValue = MyBase.Columns("AWF_DefaultValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAWF_ID = New Global.System.Data.DataColumn("AWF_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_ID)
            Me.columnAWF_Title = New Global.System.Data.DataColumn("AWF_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Title)
            Me.columnAWF_FieldName = New Global.System.Data.DataColumn("AWF_FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_FieldName)
            Me.columnAWF_AWFT_ID = New Global.System.Data.DataColumn("AWF_AWFT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_AWFT_ID)
            Me.columnAWF_Editable = New Global.System.Data.DataColumn("AWF_Editable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Editable)
            Me.columnAWF_Viewable = New Global.System.Data.DataColumn("AWF_Viewable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Viewable)
            Me.columnAWF_Insertable = New Global.System.Data.DataColumn("AWF_Insertable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Insertable)
            Me.columnAWF_Required = New Global.System.Data.DataColumn("AWF_Required", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Required)
            Me.columnAWF_Format = New Global.System.Data.DataColumn("AWF_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Format)
            Me.columnAWF_AWG_ID = New Global.System.Data.DataColumn("AWF_AWG_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_AWG_ID)
            Me.columnAWF_ToolTip = New Global.System.Data.DataColumn("AWF_ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_ToolTip)
            Me.columnAWF_VisibleGrid = New Global.System.Data.DataColumn("AWF_VisibleGrid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_VisibleGrid)
            Me.columnAWF_Special = New Global.System.Data.DataColumn("AWF_Special", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_Special)
            Me.columnAWF_FilterCondition = New Global.System.Data.DataColumn("AWF_FilterCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_FilterCondition)
            Me.columnAWF_ValidationInsert = New Global.System.Data.DataColumn("AWF_ValidationInsert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_ValidationInsert)
            Me.columnAWF_ValidationUpdate = New Global.System.Data.DataColumn("AWF_ValidationUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_ValidationUpdate)
            Me.columnAWF_DefaultValue = New Global.System.Data.DataColumn("AWF_DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWF_DefaultValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAWF_ID}, true))
            Me.columnAWF_ID.AutoIncrement = true
            Me.columnAWF_ID.AutoIncrementSeed = -1
            Me.columnAWF_ID.AutoIncrementStep = -1
            Me.columnAWF_ID.AllowDBNull = false
            Me.columnAWF_ID.ReadOnly = true
            Me.columnAWF_ID.Unique = true
            Me.columnAWF_Title.MaxLength = 50
            Me.columnAWF_FieldName.MaxLength = 50
            Me.columnAWF_Format.MaxLength = 100
            Me.columnAWF_ToolTip.MaxLength = 200
            Me.columnAWF_Special.MaxLength = 4000
            Me.columnAWF_FilterCondition.MaxLength = 4000
            Me.columnAWF_ValidationInsert.MaxLength = 100
            Me.columnAWF_ValidationUpdate.MaxLength = 100
            Me.columnAWF_DefaultValue.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AutoWizardFieldRow() As _AutoWizardFieldRow
            Return CType(Me.NewRow,_AutoWizardFieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AutoWizardFieldRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AutoWizardFieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AutoWizardFieldRowChangedEvent) Is Nothing) Then
                RaiseEvent _AutoWizardFieldRowChanged(Me, New _AutoWizardFieldRowChangeEvent(CType(e.Row,_AutoWizardFieldRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
