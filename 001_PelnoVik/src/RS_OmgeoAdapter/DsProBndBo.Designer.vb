Namespace RS_OmgeoAdapter
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProBndBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
    
    Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
    
    Private tableReverseRepoBondData As ReverseRepoBondDataDataTable
    
    Private tableReverseRepoRDListingData As ReverseRepoRDListingDataDataTable
    
    Private tableReverseRepoREListingData As ReverseRepoREListingDataDataTable
    
    Private tablesp_RPTMSTTRNDetails As sp_RPTMSTTRNDetailsDataTable
    
    Private tablesp_GetBndMstFundView As sp_GetBndMstFundViewDataTable
    
    Private tablesp_GetBndMstStockView As sp_GetBndMstStockViewDataTable
    
    Private tablesp_ECLUpdateMstSPPI As sp_ECLUpdateMstSPPIDataTable
    
    Private tablesp_PSECL_UpdateMst As sp_PSECL_UpdateMstDataTable
    
    Private tableBoAAASPPIHst As BoAAASPPIHstDataTable
    
    Private tableECLDiminutionReport As ECLDiminutionReportDataTable
    
    Private tableSPPIPassFailReport As SPPIPassFailReportDataTable
    
    Private tableLorvoVexDiminutionPriceHst As LorvoVexDiminutionPriceHstDataTable
    
    Private tablesp_RAMEclGenerate As sp_RAMEclGenerateDataTable
    
    Private tablespUpdInvTypeCalc As spUpdInvTypeCalcDataTable
    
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
            If (Not (ds.Tables("sp_EodBndValuationChecking")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodBndValuationCheckingDataTable(ds.Tables("sp_EodBndValuationChecking")))
            End If
            If (Not (ds.Tables("pGenerateShadowPortfolio")) Is Nothing) Then
                MyBase.Tables.Add(New pGenerateShadowPortfolioDataTable(ds.Tables("pGenerateShadowPortfolio")))
            End If
            If (Not (ds.Tables("ReverseRepoBondData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoBondDataDataTable(ds.Tables("ReverseRepoBondData")))
            End If
            If (Not (ds.Tables("ReverseRepoRDListingData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoRDListingDataDataTable(ds.Tables("ReverseRepoRDListingData")))
            End If
            If (Not (ds.Tables("ReverseRepoREListingData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoREListingDataDataTable(ds.Tables("ReverseRepoREListingData")))
            End If
            If (Not (ds.Tables("sp_RPTMSTTRNDetails")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RPTMSTTRNDetailsDataTable(ds.Tables("sp_RPTMSTTRNDetails")))
            End If
            If (Not (ds.Tables("sp_GetBndMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBndMstFundViewDataTable(ds.Tables("sp_GetBndMstFundView")))
            End If
            If (Not (ds.Tables("sp_GetBndMstStockView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBndMstStockViewDataTable(ds.Tables("sp_GetBndMstStockView")))
            End If
            If (Not (ds.Tables("sp_ECLUpdateMstSPPI")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ECLUpdateMstSPPIDataTable(ds.Tables("sp_ECLUpdateMstSPPI")))
            End If
            If (Not (ds.Tables("sp_PSECL_UpdateMst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_PSECL_UpdateMstDataTable(ds.Tables("sp_PSECL_UpdateMst")))
            End If
            If (Not (ds.Tables("BoAAASPPIHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASPPIHstDataTable(ds.Tables("BoAAASPPIHst")))
            End If
            If (Not (ds.Tables("ECLDiminutionReport")) Is Nothing) Then
                MyBase.Tables.Add(New ECLDiminutionReportDataTable(ds.Tables("ECLDiminutionReport")))
            End If
            If (Not (ds.Tables("SPPIPassFailReport")) Is Nothing) Then
                MyBase.Tables.Add(New SPPIPassFailReportDataTable(ds.Tables("SPPIPassFailReport")))
            End If
            If (Not (ds.Tables("LorvoVexDiminutionPriceHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexDiminutionPriceHstDataTable(ds.Tables("LorvoVexDiminutionPriceHst")))
            End If
            If (Not (ds.Tables("sp_RAMEclGenerate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RAMEclGenerateDataTable(ds.Tables("sp_RAMEclGenerate")))
            End If
            If (Not (ds.Tables("spUpdInvTypeCalc")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdInvTypeCalcDataTable(ds.Tables("spUpdInvTypeCalc")))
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
    Public ReadOnly Property sp_EodBndValuationChecking() As sp_EodBndValuationCheckingDataTable
        Get
            Return Me.tablesp_EodBndValuationChecking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGenerateShadowPortfolio() As pGenerateShadowPortfolioDataTable
        Get
            Return Me.tablepGenerateShadowPortfolio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReverseRepoBondData() As ReverseRepoBondDataDataTable
        Get
            Return Me.tableReverseRepoBondData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReverseRepoRDListingData() As ReverseRepoRDListingDataDataTable
        Get
            Return Me.tableReverseRepoRDListingData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReverseRepoREListingData() As ReverseRepoREListingDataDataTable
        Get
            Return Me.tableReverseRepoREListingData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RPTMSTTRNDetails() As sp_RPTMSTTRNDetailsDataTable
        Get
            Return Me.tablesp_RPTMSTTRNDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetBndMstFundView() As sp_GetBndMstFundViewDataTable
        Get
            Return Me.tablesp_GetBndMstFundView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetBndMstStockView() As sp_GetBndMstStockViewDataTable
        Get
            Return Me.tablesp_GetBndMstStockView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_ECLUpdateMstSPPI() As sp_ECLUpdateMstSPPIDataTable
        Get
            Return Me.tablesp_ECLUpdateMstSPPI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_PSECL_UpdateMst() As sp_PSECL_UpdateMstDataTable
        Get
            Return Me.tablesp_PSECL_UpdateMst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAASPPIHst() As BoAAASPPIHstDataTable
        Get
            Return Me.tableBoAAASPPIHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ECLDiminutionReport() As ECLDiminutionReportDataTable
        Get
            Return Me.tableECLDiminutionReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPIPassFailReport() As SPPIPassFailReportDataTable
        Get
            Return Me.tableSPPIPassFailReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexDiminutionPriceHst() As LorvoVexDiminutionPriceHstDataTable
        Get
            Return Me.tableLorvoVexDiminutionPriceHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RAMEclGenerate() As sp_RAMEclGenerateDataTable
        Get
            Return Me.tablesp_RAMEclGenerate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdInvTypeCalc() As spUpdInvTypeCalcDataTable
        Get
            Return Me.tablespUpdInvTypeCalc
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
        Dim cln As DsProBndBo = CType(MyBase.Clone,DsProBndBo)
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
            If (Not (ds.Tables("sp_EodBndValuationChecking")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodBndValuationCheckingDataTable(ds.Tables("sp_EodBndValuationChecking")))
            End If
            If (Not (ds.Tables("pGenerateShadowPortfolio")) Is Nothing) Then
                MyBase.Tables.Add(New pGenerateShadowPortfolioDataTable(ds.Tables("pGenerateShadowPortfolio")))
            End If
            If (Not (ds.Tables("ReverseRepoBondData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoBondDataDataTable(ds.Tables("ReverseRepoBondData")))
            End If
            If (Not (ds.Tables("ReverseRepoRDListingData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoRDListingDataDataTable(ds.Tables("ReverseRepoRDListingData")))
            End If
            If (Not (ds.Tables("ReverseRepoREListingData")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseRepoREListingDataDataTable(ds.Tables("ReverseRepoREListingData")))
            End If
            If (Not (ds.Tables("sp_RPTMSTTRNDetails")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RPTMSTTRNDetailsDataTable(ds.Tables("sp_RPTMSTTRNDetails")))
            End If
            If (Not (ds.Tables("sp_GetBndMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBndMstFundViewDataTable(ds.Tables("sp_GetBndMstFundView")))
            End If
            If (Not (ds.Tables("sp_GetBndMstStockView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBndMstStockViewDataTable(ds.Tables("sp_GetBndMstStockView")))
            End If
            If (Not (ds.Tables("sp_ECLUpdateMstSPPI")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ECLUpdateMstSPPIDataTable(ds.Tables("sp_ECLUpdateMstSPPI")))
            End If
            If (Not (ds.Tables("sp_PSECL_UpdateMst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_PSECL_UpdateMstDataTable(ds.Tables("sp_PSECL_UpdateMst")))
            End If
            If (Not (ds.Tables("BoAAASPPIHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASPPIHstDataTable(ds.Tables("BoAAASPPIHst")))
            End If
            If (Not (ds.Tables("ECLDiminutionReport")) Is Nothing) Then
                MyBase.Tables.Add(New ECLDiminutionReportDataTable(ds.Tables("ECLDiminutionReport")))
            End If
            If (Not (ds.Tables("SPPIPassFailReport")) Is Nothing) Then
                MyBase.Tables.Add(New SPPIPassFailReportDataTable(ds.Tables("SPPIPassFailReport")))
            End If
            If (Not (ds.Tables("LorvoVexDiminutionPriceHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexDiminutionPriceHstDataTable(ds.Tables("LorvoVexDiminutionPriceHst")))
            End If
            If (Not (ds.Tables("sp_RAMEclGenerate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RAMEclGenerateDataTable(ds.Tables("sp_RAMEclGenerate")))
            End If
            If (Not (ds.Tables("spUpdInvTypeCalc")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdInvTypeCalcDataTable(ds.Tables("spUpdInvTypeCalc")))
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
        Me.tablesp_EodBndValuationChecking = CType(MyBase.Tables("sp_EodBndValuationChecking"),sp_EodBndValuationCheckingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodBndValuationChecking) Is Nothing) Then
                Me.tablesp_EodBndValuationChecking.InitVars
            End If
        End If
        Me.tablepGenerateShadowPortfolio = CType(MyBase.Tables("pGenerateShadowPortfolio"),pGenerateShadowPortfolioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGenerateShadowPortfolio) Is Nothing) Then
                Me.tablepGenerateShadowPortfolio.InitVars
            End If
        End If
        Me.tableReverseRepoBondData = CType(MyBase.Tables("ReverseRepoBondData"),ReverseRepoBondDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReverseRepoBondData) Is Nothing) Then
                Me.tableReverseRepoBondData.InitVars
            End If
        End If
        Me.tableReverseRepoRDListingData = CType(MyBase.Tables("ReverseRepoRDListingData"),ReverseRepoRDListingDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReverseRepoRDListingData) Is Nothing) Then
                Me.tableReverseRepoRDListingData.InitVars
            End If
        End If
        Me.tableReverseRepoREListingData = CType(MyBase.Tables("ReverseRepoREListingData"),ReverseRepoREListingDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReverseRepoREListingData) Is Nothing) Then
                Me.tableReverseRepoREListingData.InitVars
            End If
        End If
        Me.tablesp_RPTMSTTRNDetails = CType(MyBase.Tables("sp_RPTMSTTRNDetails"),sp_RPTMSTTRNDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RPTMSTTRNDetails) Is Nothing) Then
                Me.tablesp_RPTMSTTRNDetails.InitVars
            End If
        End If
        Me.tablesp_GetBndMstFundView = CType(MyBase.Tables("sp_GetBndMstFundView"),sp_GetBndMstFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetBndMstFundView) Is Nothing) Then
                Me.tablesp_GetBndMstFundView.InitVars
            End If
        End If
        Me.tablesp_GetBndMstStockView = CType(MyBase.Tables("sp_GetBndMstStockView"),sp_GetBndMstStockViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetBndMstStockView) Is Nothing) Then
                Me.tablesp_GetBndMstStockView.InitVars
            End If
        End If
        Me.tablesp_ECLUpdateMstSPPI = CType(MyBase.Tables("sp_ECLUpdateMstSPPI"),sp_ECLUpdateMstSPPIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_ECLUpdateMstSPPI) Is Nothing) Then
                Me.tablesp_ECLUpdateMstSPPI.InitVars
            End If
        End If
        Me.tablesp_PSECL_UpdateMst = CType(MyBase.Tables("sp_PSECL_UpdateMst"),sp_PSECL_UpdateMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_PSECL_UpdateMst) Is Nothing) Then
                Me.tablesp_PSECL_UpdateMst.InitVars
            End If
        End If
        Me.tableBoAAASPPIHst = CType(MyBase.Tables("BoAAASPPIHst"),BoAAASPPIHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAASPPIHst) Is Nothing) Then
                Me.tableBoAAASPPIHst.InitVars
            End If
        End If
        Me.tableECLDiminutionReport = CType(MyBase.Tables("ECLDiminutionReport"),ECLDiminutionReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableECLDiminutionReport) Is Nothing) Then
                Me.tableECLDiminutionReport.InitVars
            End If
        End If
        Me.tableSPPIPassFailReport = CType(MyBase.Tables("SPPIPassFailReport"),SPPIPassFailReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPIPassFailReport) Is Nothing) Then
                Me.tableSPPIPassFailReport.InitVars
            End If
        End If
        Me.tableLorvoVexDiminutionPriceHst = CType(MyBase.Tables("LorvoVexDiminutionPriceHst"),LorvoVexDiminutionPriceHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexDiminutionPriceHst) Is Nothing) Then
                Me.tableLorvoVexDiminutionPriceHst.InitVars
            End If
        End If
        Me.tablesp_RAMEclGenerate = CType(MyBase.Tables("sp_RAMEclGenerate"),sp_RAMEclGenerateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RAMEclGenerate) Is Nothing) Then
                Me.tablesp_RAMEclGenerate.InitVars
            End If
        End If
        Me.tablespUpdInvTypeCalc = CType(MyBase.Tables("spUpdInvTypeCalc"),spUpdInvTypeCalcDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdInvTypeCalc) Is Nothing) Then
                Me.tablespUpdInvTypeCalc.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
