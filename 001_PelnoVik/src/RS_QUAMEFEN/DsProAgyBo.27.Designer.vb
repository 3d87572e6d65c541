Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentUTFTrailerCommCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentUTFTrailerCommCalsavoRow)
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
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
                Return CType(Me.Rows(index),_AgentUTFTrailerCommCalsavoRow)
            End Get
        End Property
        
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
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentUTFTrailerCommCalsavoRow(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal qUTFComCategory As String, ByVal qTrailerComType As String, ByVal BaseFlag As Short, ByVal TrailerRate As Decimal, ByVal Threshold As Decimal, ByVal ThTrailerRate As Decimal, ByVal EPF_BaseFlag As Short, ByVal EPF_TrailerRate As Decimal, ByVal EPF_Threshold As Decimal, ByVal EPF_ThTrailerRate As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentUTFTrailerCommCalsavoRow
            Dim row_AgentUTFTrailerCommCalsavoRow As _AgentUTFTrailerCommCalsavoRow = CType(Me.NewRow,_AgentUTFTrailerCommCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {EffectiveDate, qAgentComCategory, qUTFComCategory, qTrailerComType, BaseFlag, TrailerRate, Threshold, ThTrailerRate, EPF_BaseFlag, EPF_TrailerRate, EPF_Threshold, EPF_ThTrailerRate, KeyInBy, KeyInDate}
            row_AgentUTFTrailerCommCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_AgentUTFTrailerCommCalsavoRow)
            Return row_AgentUTFTrailerCommCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEffectiveDateqAgentComCategoryqUTFComCategory(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal qUTFComCategory As String) As _AgentUTFTrailerCommCalsavoRow
            Return CType(Me.Rows.Find(New Object() {EffectiveDate, qAgentComCategory, qUTFComCategory}),_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AgentUTFTrailerCommCalsavoDataTable = CType(MyBase.Clone,_AgentUTFTrailerCommCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentUTFTrailerCommCalsavoDataTable()
        End Function
        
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEffectiveDate, Me.columnqAgentComCategory, Me.columnqUTFComCategory}, true))
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnqAgentComCategory.AllowDBNull = false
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
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgentUTFTrailerCommCalsavoRow() As _AgentUTFTrailerCommCalsavoRow
            Return CType(Me.NewRow,_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _AgentUTFTrailerCommCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_AgentUTFTrailerCommCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentUTFTrailerCommCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentUTFTrailerCommCalsavoRowChanged(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentUTFTrailerCommCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentUTFTrailerCommCalsavoRowChanging(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentUTFTrailerCommCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentUTFTrailerCommCalsavoRowDeleted(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentUTFTrailerCommCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentUTFTrailerCommCalsavoRowDeleting(Me, New _AgentUTFTrailerCommCalsavoRowChangeEvent(CType(e.Row,_AgentUTFTrailerCommCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgentUTFTrailerCommCalsavoRow(ByVal row As _AgentUTFTrailerCommCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
