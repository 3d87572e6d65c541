Option Strict Off
Option Explicit On

Namespace RS_Setting
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClReportWizard"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClReportWizard
    Inherits Global.System.Data.DataSet
    
    Private table_ReportWizardTree As _ReportWizardTreeDataTable
    
    Private tableaaDORDAVIORptAttributeTypeCalsavo As aaDORDAVIORptAttributeTypeCalsavoDataTable
    
    Private tablepaaDORDAVIORptWizardTemplateSaveGetList As paaDORDAVIORptWizardTemplateSaveGetListDataTable
    
    Private tableaaDORDAVIORptAttributeCalsavo As aaDORDAVIORptAttributeCalsavoDataTable
    
    Private tableaaDORDAVIORptUserRptProcSetting As aaDORDAVIORptUserRptProcSettingDataTable
    
    Private tableRepQuery As RepQueryDataTable
    
    Private tableaaDORDAVIORptQueryCalsavo As aaDORDAVIORptQueryCalsavoDataTable
    
    Private tabletmpBloombergDataHst As tmpBloombergDataHstDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("_ReportWizardTree")) Is Nothing) Then
                MyBase.Tables.Add(New _ReportWizardTreeDataTable(ds.Tables("_ReportWizardTree")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptAttributeTypeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORptWizardTemplateSaveGetListDataTable(ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptAttributeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptUserRptProcSetting")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptUserRptProcSettingDataTable(ds.Tables("aaDORDAVIORptUserRptProcSetting")))
            End If
            If (Not (ds.Tables("RepQuery")) Is Nothing) Then
                MyBase.Tables.Add(New RepQueryDataTable(ds.Tables("RepQuery")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptQueryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptQueryCalsavoDataTable(ds.Tables("aaDORDAVIORptQueryCalsavo")))
            End If
            If (Not (ds.Tables("tmpBloombergDataHst")) Is Nothing) Then
                MyBase.Tables.Add(New tmpBloombergDataHstDataTable(ds.Tables("tmpBloombergDataHst")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _ReportWizardTree() As _ReportWizardTreeDataTable
        Get
            Return Me.table_ReportWizardTree
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptAttributeTypeCalsavo() As aaDORDAVIORptAttributeTypeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIORptAttributeTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIORptWizardTemplateSaveGetList() As paaDORDAVIORptWizardTemplateSaveGetListDataTable
        Get
            Return Me.tablepaaDORDAVIORptWizardTemplateSaveGetList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptAttributeCalsavo() As aaDORDAVIORptAttributeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIORptAttributeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptUserRptProcSetting() As aaDORDAVIORptUserRptProcSettingDataTable
        Get
            Return Me.tableaaDORDAVIORptUserRptProcSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepQuery() As RepQueryDataTable
        Get
            Return Me.tableRepQuery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptQueryCalsavo() As aaDORDAVIORptQueryCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIORptQueryCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpBloombergDataHst() As tmpBloombergDataHstDataTable
        Get
            Return Me.tabletmpBloombergDataHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClReportWizard = CType(MyBase.Clone,dsClReportWizard)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("_ReportWizardTree")) Is Nothing) Then
                MyBase.Tables.Add(New _ReportWizardTreeDataTable(ds.Tables("_ReportWizardTree")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptAttributeTypeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORptWizardTemplateSaveGetListDataTable(ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptAttributeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptUserRptProcSetting")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptUserRptProcSettingDataTable(ds.Tables("aaDORDAVIORptUserRptProcSetting")))
            End If
            If (Not (ds.Tables("RepQuery")) Is Nothing) Then
                MyBase.Tables.Add(New RepQueryDataTable(ds.Tables("RepQuery")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptQueryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptQueryCalsavoDataTable(ds.Tables("aaDORDAVIORptQueryCalsavo")))
            End If
            If (Not (ds.Tables("tmpBloombergDataHst")) Is Nothing) Then
                MyBase.Tables.Add(New tmpBloombergDataHstDataTable(ds.Tables("tmpBloombergDataHst")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table_ReportWizardTree = CType(MyBase.Tables("_ReportWizardTree"),_ReportWizardTreeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_ReportWizardTree) Is Nothing) Then
                Me.table_ReportWizardTree.InitVars
            End If
        End If
        Me.tableaaDORDAVIORptAttributeTypeCalsavo = CType(MyBase.Tables("aaDORDAVIORptAttributeTypeCalsavo"),aaDORDAVIORptAttributeTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIORptAttributeTypeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIORptAttributeTypeCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIORptWizardTemplateSaveGetList = CType(MyBase.Tables("paaDORDAVIORptWizardTemplateSaveGetList"),paaDORDAVIORptWizardTemplateSaveGetListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIORptWizardTemplateSaveGetList) Is Nothing) Then
                Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.InitVars
            End If
        End If
        Me.tableaaDORDAVIORptAttributeCalsavo = CType(MyBase.Tables("aaDORDAVIORptAttributeCalsavo"),aaDORDAVIORptAttributeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIORptAttributeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIORptAttributeCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIORptUserRptProcSetting = CType(MyBase.Tables("aaDORDAVIORptUserRptProcSetting"),aaDORDAVIORptUserRptProcSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIORptUserRptProcSetting) Is Nothing) Then
                Me.tableaaDORDAVIORptUserRptProcSetting.InitVars
            End If
        End If
        Me.tableRepQuery = CType(MyBase.Tables("RepQuery"),RepQueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepQuery) Is Nothing) Then
                Me.tableRepQuery.InitVars
            End If
        End If
        Me.tableaaDORDAVIORptQueryCalsavo = CType(MyBase.Tables("aaDORDAVIORptQueryCalsavo"),aaDORDAVIORptQueryCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIORptQueryCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIORptQueryCalsavo.InitVars
            End If
        End If
        Me.tabletmpBloombergDataHst = CType(MyBase.Tables("tmpBloombergDataHst"),tmpBloombergDataHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpBloombergDataHst) Is Nothing) Then
                Me.tabletmpBloombergDataHst.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClReportWizard"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClReportWizard.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table_ReportWizardTree = New _ReportWizardTreeDataTable()
        MyBase.Tables.Add(Me.table_ReportWizardTree)
        Me.tableaaDORDAVIORptAttributeTypeCalsavo = New aaDORDAVIORptAttributeTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptAttributeTypeCalsavo)
        Me.tablepaaDORDAVIORptWizardTemplateSaveGetList = New paaDORDAVIORptWizardTemplateSaveGetListDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList)
        Me.tableaaDORDAVIORptAttributeCalsavo = New aaDORDAVIORptAttributeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptAttributeCalsavo)
        Me.tableaaDORDAVIORptUserRptProcSetting = New aaDORDAVIORptUserRptProcSettingDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptUserRptProcSetting)
        Me.tableRepQuery = New RepQueryDataTable()
        MyBase.Tables.Add(Me.tableRepQuery)
        Me.tableaaDORDAVIORptQueryCalsavo = New aaDORDAVIORptQueryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptQueryCalsavo)
        Me.tabletmpBloombergDataHst = New tmpBloombergDataHstDataTable()
        MyBase.Tables.Add(Me.tabletmpBloombergDataHst)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_ReportWizardTree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptAttributeTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORptWizardTemplateSaveGetList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptAttributeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptUserRptProcSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRepQuery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptQueryCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetmpBloombergDataHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsClReportWizard = New dsClReportWizard()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _ReportWizardTreeDataTable
        Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
        
        Private columnAWT_ID As Global.System.Data.DataColumn
        
        Private columnAWT_Title As Global.System.Data.DataColumn
        
        Private columnAWT_Icon As Global.System.Data.DataColumn
        
        Private columnAWT_ToolTip As Global.System.Data.DataColumn
        
        Private columnAWT_AWT_ID As Global.System.Data.DataColumn
        
        Private columnAWT_AW_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_ReportWizardTree"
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
        Public ReadOnly Property AWT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWT_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWT_IconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_Icon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWT_ToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_ToolTip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWT_AWT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_AWT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWT_AW_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWT_AW_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
            Get
                Return CType(Me.Rows(index),_ReportWizardTreeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _ReportWizardTreeRowChanging As _ReportWizardTreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _ReportWizardTreeRowChanged As _ReportWizardTreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _ReportWizardTreeRowDeleting As _ReportWizardTreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _ReportWizardTreeRowDeleted As _ReportWizardTreeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
