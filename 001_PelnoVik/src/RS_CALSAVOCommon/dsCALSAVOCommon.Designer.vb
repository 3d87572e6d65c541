Namespace RS_CALSAVOCommon
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOCommon"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Private tableaaDORDAVIOCityCalsavo As aaDORDAVIOCityCalsavoDataTable
    
    Private tableaaDORDAVIOCommonHolidayCalsavo As aaDORDAVIOCommonHolidayCalsavoDataTable
    
    Private tableaaDORDAVIOCountryCalsavo As aaDORDAVIOCountryCalsavoDataTable
    
    Private tableaaDORDAVIODataTypeCalsavo As aaDORDAVIODataTypeCalsavoDataTable
    
    Private tableaaDORDAVIOHolidayCalsavo As aaDORDAVIOHolidayCalsavoDataTable
    
    Private tableaaDORDAVIOLanguageCalsavo As aaDORDAVIOLanguageCalsavoDataTable
    
    Private tableaaDORDAVIOStateCalsavo As aaDORDAVIOStateCalsavoDataTable
    
    Private tablepaaDORDAVIOCurrencyCalsavoLookUp As paaDORDAVIOCurrencyCalsavoLookUpDataTable
    
    Private tablepDynamicLookUp As pDynamicLookUpDataTable
    
    Private tableaaDORDAVIOSectorKLSECalsavo As aaDORDAVIOSectorKLSECalsavoDataTable
    
    Private tableaaDORDAVIOCurrencyCalsavo As aaDORDAVIOCurrencyCalsavoDataTable
    
    Private tableStockViewDropList As StockViewDropListDataTable
    
    Private tablepExecQuery As pExecQueryDataTable
    
    Private tableaaDORDAVIOExchangeCalsavo As aaDORDAVIOExchangeCalsavoDataTable
    
    Private tableaaDORDAVIOSectorInternalCalsavo As aaDORDAVIOSectorInternalCalsavoDataTable
    
    Private tableAPI_Currency As API_CurrencyDataTable
    
    Private tablespGetRSPData As spGetRSPDataDataTable
    
    Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
    
    Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
    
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
            If (Not (ds.Tables("aaDORDAVIOCityCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCityCalsavoDataTable(ds.Tables("aaDORDAVIOCityCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCommonHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCommonHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOCommonHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCountryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCountryCalsavoDataTable(ds.Tables("aaDORDAVIOCountryCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIODataTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIODataTypeCalsavoDataTable(ds.Tables("aaDORDAVIODataTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOLanguageCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOLanguageCalsavoDataTable(ds.Tables("aaDORDAVIOLanguageCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStateCalsavoDataTable(ds.Tables("aaDORDAVIOStateCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOCurrencyCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")))
            End If
            If (Not (ds.Tables("pDynamicLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pDynamicLookUpDataTable(ds.Tables("pDynamicLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSectorKLSECalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSectorKLSECalsavoDataTable(ds.Tables("aaDORDAVIOSectorKLSECalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyCalsavo")))
            End If
            If (Not (ds.Tables("StockViewDropList")) Is Nothing) Then
                MyBase.Tables.Add(New StockViewDropListDataTable(ds.Tables("StockViewDropList")))
            End If
            If (Not (ds.Tables("pExecQuery")) Is Nothing) Then
                MyBase.Tables.Add(New pExecQueryDataTable(ds.Tables("pExecQuery")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExchangeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExchangeCalsavoDataTable(ds.Tables("aaDORDAVIOExchangeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSectorInternalCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSectorInternalCalsavoDataTable(ds.Tables("aaDORDAVIOSectorInternalCalsavo")))
            End If
            If (Not (ds.Tables("API_Currency")) Is Nothing) Then
                MyBase.Tables.Add(New API_CurrencyDataTable(ds.Tables("API_Currency")))
            End If
            If (Not (ds.Tables("spGetRSPData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetRSPDataDataTable(ds.Tables("spGetRSPData")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSecurityHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCompanyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCompanyCalsavoDataTable(ds.Tables("aaDORDAVIOCompanyCalsavo")))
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
    Public ReadOnly Property aaDORDAVIOCityCalsavo() As aaDORDAVIOCityCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCityCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCommonHolidayCalsavo() As aaDORDAVIOCommonHolidayCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCommonHolidayCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCountryCalsavo() As aaDORDAVIOCountryCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCountryCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIODataTypeCalsavo() As aaDORDAVIODataTypeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIODataTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOHolidayCalsavo() As aaDORDAVIOHolidayCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOHolidayCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOLanguageCalsavo() As aaDORDAVIOLanguageCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOLanguageCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStateCalsavo() As aaDORDAVIOStateCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOStateCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOCurrencyCalsavoLookUp() As paaDORDAVIOCurrencyCalsavoLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOCurrencyCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pDynamicLookUp() As pDynamicLookUpDataTable
        Get
            Return Me.tablepDynamicLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSectorKLSECalsavo() As aaDORDAVIOSectorKLSECalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSectorKLSECalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCurrencyCalsavo() As aaDORDAVIOCurrencyCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCurrencyCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockViewDropList() As StockViewDropListDataTable
        Get
            Return Me.tableStockViewDropList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pExecQuery() As pExecQueryDataTable
        Get
            Return Me.tablepExecQuery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOExchangeCalsavo() As aaDORDAVIOExchangeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOExchangeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSectorInternalCalsavo() As aaDORDAVIOSectorInternalCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSectorInternalCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property API_Currency() As API_CurrencyDataTable
        Get
            Return Me.tableAPI_Currency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetRSPData() As spGetRSPDataDataTable
        Get
            Return Me.tablespGetRSPData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSecurityHolidayCalsavo() As aaDORDAVIOSecurityHolidayCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSecurityHolidayCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCompanyCalsavo() As aaDORDAVIOCompanyCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCompanyCalsavo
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
        Dim cln As dsCALSAVOCommon = CType(MyBase.Clone,dsCALSAVOCommon)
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
            If (Not (ds.Tables("aaDORDAVIOCityCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCityCalsavoDataTable(ds.Tables("aaDORDAVIOCityCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCommonHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCommonHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOCommonHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCountryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCountryCalsavoDataTable(ds.Tables("aaDORDAVIOCountryCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIODataTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIODataTypeCalsavoDataTable(ds.Tables("aaDORDAVIODataTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOLanguageCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOLanguageCalsavoDataTable(ds.Tables("aaDORDAVIOLanguageCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStateCalsavoDataTable(ds.Tables("aaDORDAVIOStateCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOCurrencyCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")))
            End If
            If (Not (ds.Tables("pDynamicLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pDynamicLookUpDataTable(ds.Tables("pDynamicLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSectorKLSECalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSectorKLSECalsavoDataTable(ds.Tables("aaDORDAVIOSectorKLSECalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyCalsavo")))
            End If
            If (Not (ds.Tables("StockViewDropList")) Is Nothing) Then
                MyBase.Tables.Add(New StockViewDropListDataTable(ds.Tables("StockViewDropList")))
            End If
            If (Not (ds.Tables("pExecQuery")) Is Nothing) Then
                MyBase.Tables.Add(New pExecQueryDataTable(ds.Tables("pExecQuery")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExchangeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExchangeCalsavoDataTable(ds.Tables("aaDORDAVIOExchangeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSectorInternalCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSectorInternalCalsavoDataTable(ds.Tables("aaDORDAVIOSectorInternalCalsavo")))
            End If
            If (Not (ds.Tables("API_Currency")) Is Nothing) Then
                MyBase.Tables.Add(New API_CurrencyDataTable(ds.Tables("API_Currency")))
            End If
            If (Not (ds.Tables("spGetRSPData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetRSPDataDataTable(ds.Tables("spGetRSPData")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSecurityHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCompanyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCompanyCalsavoDataTable(ds.Tables("aaDORDAVIOCompanyCalsavo")))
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
    
End Class
End Namespace
