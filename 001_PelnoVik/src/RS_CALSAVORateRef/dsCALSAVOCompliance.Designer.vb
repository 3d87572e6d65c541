Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOCompliance"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Private table_Veto As _VetoDataTable
    
    Private table_VetoFund As _VetoFundDataTable
    
    Private table_VetoStock As _VetoStockDataTable
    
    Private table_Limit_FundGrpAssignCalsavo As _Limit_FundGrpAssignCalsavoDataTable
    
    Private table_Limit_FundGrpCalsavo As _Limit_FundGrpCalsavoDataTable
    
    Private table_Limit_StockAttribute As _Limit_StockAttributeDataTable
    
    Private table_Limit_StockAttribute_StockName As _Limit_StockAttribute_StockNameDataTable
    
    Private table_Limit_PriceLimitCalsavo As _Limit_PriceLimitCalsavoDataTable
    
    Private table_Limit_TenorLimitCalsavo As _Limit_TenorLimitCalsavoDataTable
    
    Private table_Limit_TransactionLimitCalsavo As _Limit_TransactionLimitCalsavoDataTable
    
    Private tableaaDORDAVIOThresholdTierCalsavo As aaDORDAVIOThresholdTierCalsavoDataTable
    
    Private table_Limit_ApprovalLimitCalsavo As _Limit_ApprovalLimitCalsavoDataTable
    
    Private table_Limit_FundGrpLimitType As _Limit_FundGrpLimitTypeDataTable
    
    Private table_Limit_FundLimitType As _Limit_FundLimitTypeDataTable
    
    Private table_Limit_EmailAlertListCalsavo As _Limit_EmailAlertListCalsavoDataTable
    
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
            If (Not (ds.Tables("_Veto")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoDataTable(ds.Tables("_Veto")))
            End If
            If (Not (ds.Tables("_VetoFund")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoFundDataTable(ds.Tables("_VetoFund")))
            End If
            If (Not (ds.Tables("_VetoStock")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoStockDataTable(ds.Tables("_VetoStock")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpAssignCalsavoDataTable(ds.Tables("_Limit_FundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpCalsavoDataTable(ds.Tables("_Limit_FundGrpCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttributeDataTable(ds.Tables("_Limit_StockAttribute")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute_StockName")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttribute_StockNameDataTable(ds.Tables("_Limit_StockAttribute_StockName")))
            End If
            If (Not (ds.Tables("_Limit_PriceLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_PriceLimitCalsavoDataTable(ds.Tables("_Limit_PriceLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TenorLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TenorLimitCalsavoDataTable(ds.Tables("_Limit_TenorLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TransactionLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TransactionLimitCalsavoDataTable(ds.Tables("_Limit_TransactionLimitCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOThresholdTierCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOThresholdTierCalsavoDataTable(ds.Tables("aaDORDAVIOThresholdTierCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_ApprovalLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_ApprovalLimitCalsavoDataTable(ds.Tables("_Limit_ApprovalLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpLimitTypeDataTable(ds.Tables("_Limit_FundGrpLimitType")))
            End If
            If (Not (ds.Tables("_Limit_FundLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundLimitTypeDataTable(ds.Tables("_Limit_FundLimitType")))
            End If
            If (Not (ds.Tables("_Limit_EmailAlertListCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_EmailAlertListCalsavoDataTable(ds.Tables("_Limit_EmailAlertListCalsavo")))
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
    Public ReadOnly Property _Veto() As _VetoDataTable
        Get
            Return Me.table_Veto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _VetoFund() As _VetoFundDataTable
        Get
            Return Me.table_VetoFund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _VetoStock() As _VetoStockDataTable
        Get
            Return Me.table_VetoStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpAssignCalsavo() As _Limit_FundGrpAssignCalsavoDataTable
        Get
            Return Me.table_Limit_FundGrpAssignCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpCalsavo() As _Limit_FundGrpCalsavoDataTable
        Get
            Return Me.table_Limit_FundGrpCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_StockAttribute() As _Limit_StockAttributeDataTable
        Get
            Return Me.table_Limit_StockAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_StockAttribute_StockName() As _Limit_StockAttribute_StockNameDataTable
        Get
            Return Me.table_Limit_StockAttribute_StockName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_PriceLimitCalsavo() As _Limit_PriceLimitCalsavoDataTable
        Get
            Return Me.table_Limit_PriceLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_TenorLimitCalsavo() As _Limit_TenorLimitCalsavoDataTable
        Get
            Return Me.table_Limit_TenorLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_TransactionLimitCalsavo() As _Limit_TransactionLimitCalsavoDataTable
        Get
            Return Me.table_Limit_TransactionLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOThresholdTierCalsavo() As aaDORDAVIOThresholdTierCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOThresholdTierCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_ApprovalLimitCalsavo() As _Limit_ApprovalLimitCalsavoDataTable
        Get
            Return Me.table_Limit_ApprovalLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpLimitType() As _Limit_FundGrpLimitTypeDataTable
        Get
            Return Me.table_Limit_FundGrpLimitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundLimitType() As _Limit_FundLimitTypeDataTable
        Get
            Return Me.table_Limit_FundLimitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_EmailAlertListCalsavo() As _Limit_EmailAlertListCalsavoDataTable
        Get
            Return Me.table_Limit_EmailAlertListCalsavo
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
        Dim cln As dsCALSAVOCompliance = CType(MyBase.Clone,dsCALSAVOCompliance)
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
            If (Not (ds.Tables("_Veto")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoDataTable(ds.Tables("_Veto")))
            End If
            If (Not (ds.Tables("_VetoFund")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoFundDataTable(ds.Tables("_VetoFund")))
            End If
            If (Not (ds.Tables("_VetoStock")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoStockDataTable(ds.Tables("_VetoStock")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpAssignCalsavoDataTable(ds.Tables("_Limit_FundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpCalsavoDataTable(ds.Tables("_Limit_FundGrpCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttributeDataTable(ds.Tables("_Limit_StockAttribute")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute_StockName")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttribute_StockNameDataTable(ds.Tables("_Limit_StockAttribute_StockName")))
            End If
            If (Not (ds.Tables("_Limit_PriceLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_PriceLimitCalsavoDataTable(ds.Tables("_Limit_PriceLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TenorLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TenorLimitCalsavoDataTable(ds.Tables("_Limit_TenorLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TransactionLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TransactionLimitCalsavoDataTable(ds.Tables("_Limit_TransactionLimitCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOThresholdTierCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOThresholdTierCalsavoDataTable(ds.Tables("aaDORDAVIOThresholdTierCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_ApprovalLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_ApprovalLimitCalsavoDataTable(ds.Tables("_Limit_ApprovalLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpLimitTypeDataTable(ds.Tables("_Limit_FundGrpLimitType")))
            End If
            If (Not (ds.Tables("_Limit_FundLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundLimitTypeDataTable(ds.Tables("_Limit_FundLimitType")))
            End If
            If (Not (ds.Tables("_Limit_EmailAlertListCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_EmailAlertListCalsavoDataTable(ds.Tables("_Limit_EmailAlertListCalsavo")))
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
        Me.table_Veto = CType(MyBase.Tables("_Veto"),_VetoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Veto) Is Nothing) Then
                Me.table_Veto.InitVars
            End If
        End If
        Me.table_VetoFund = CType(MyBase.Tables("_VetoFund"),_VetoFundDataTable)
        If (initTable = true) Then
            If (Not (Me.table_VetoFund) Is Nothing) Then
                Me.table_VetoFund.InitVars
            End If
        End If
        Me.table_VetoStock = CType(MyBase.Tables("_VetoStock"),_VetoStockDataTable)
        If (initTable = true) Then
            If (Not (Me.table_VetoStock) Is Nothing) Then
                Me.table_VetoStock.InitVars
            End If
        End If
        Me.table_Limit_FundGrpAssignCalsavo = CType(MyBase.Tables("_Limit_FundGrpAssignCalsavo"),_Limit_FundGrpAssignCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpAssignCalsavo) Is Nothing) Then
                Me.table_Limit_FundGrpAssignCalsavo.InitVars
            End If
        End If
        Me.table_Limit_FundGrpCalsavo = CType(MyBase.Tables("_Limit_FundGrpCalsavo"),_Limit_FundGrpCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpCalsavo) Is Nothing) Then
                Me.table_Limit_FundGrpCalsavo.InitVars
            End If
        End If
        Me.table_Limit_StockAttribute = CType(MyBase.Tables("_Limit_StockAttribute"),_Limit_StockAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_StockAttribute) Is Nothing) Then
                Me.table_Limit_StockAttribute.InitVars
            End If
        End If
        Me.table_Limit_StockAttribute_StockName = CType(MyBase.Tables("_Limit_StockAttribute_StockName"),_Limit_StockAttribute_StockNameDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_StockAttribute_StockName) Is Nothing) Then
                Me.table_Limit_StockAttribute_StockName.InitVars
            End If
        End If
        Me.table_Limit_PriceLimitCalsavo = CType(MyBase.Tables("_Limit_PriceLimitCalsavo"),_Limit_PriceLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_PriceLimitCalsavo) Is Nothing) Then
                Me.table_Limit_PriceLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_TenorLimitCalsavo = CType(MyBase.Tables("_Limit_TenorLimitCalsavo"),_Limit_TenorLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_TenorLimitCalsavo) Is Nothing) Then
                Me.table_Limit_TenorLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_TransactionLimitCalsavo = CType(MyBase.Tables("_Limit_TransactionLimitCalsavo"),_Limit_TransactionLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_TransactionLimitCalsavo) Is Nothing) Then
                Me.table_Limit_TransactionLimitCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOThresholdTierCalsavo = CType(MyBase.Tables("aaDORDAVIOThresholdTierCalsavo"),aaDORDAVIOThresholdTierCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOThresholdTierCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOThresholdTierCalsavo.InitVars
            End If
        End If
        Me.table_Limit_ApprovalLimitCalsavo = CType(MyBase.Tables("_Limit_ApprovalLimitCalsavo"),_Limit_ApprovalLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_ApprovalLimitCalsavo) Is Nothing) Then
                Me.table_Limit_ApprovalLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_FundGrpLimitType = CType(MyBase.Tables("_Limit_FundGrpLimitType"),_Limit_FundGrpLimitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpLimitType) Is Nothing) Then
                Me.table_Limit_FundGrpLimitType.InitVars
            End If
        End If
        Me.table_Limit_FundLimitType = CType(MyBase.Tables("_Limit_FundLimitType"),_Limit_FundLimitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundLimitType) Is Nothing) Then
                Me.table_Limit_FundLimitType.InitVars
            End If
        End If
        Me.table_Limit_EmailAlertListCalsavo = CType(MyBase.Tables("_Limit_EmailAlertListCalsavo"),_Limit_EmailAlertListCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_EmailAlertListCalsavo) Is Nothing) Then
                Me.table_Limit_EmailAlertListCalsavo.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
