Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(true), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenFo"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
    
    Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
    
    Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
    
    Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
    
    Private tablepLorvoVexNavTwrrHstProductMarketValueChartData As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
    
    Private tableFoDORDAVIOUploadFieldCalsavo As FoDORDAVIOUploadFieldCalsavoDataTable
    
    Private tableFoDORDAVIOUploadSourceIDCalsavo As FoDORDAVIOUploadSourceIDCalsavoDataTable
    
    Private tableFoDORDAVIOUploadMapCalsavo As FoDORDAVIOUploadMapCalsavoDataTable
    
    Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
    
    Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable
    
    Private tableCTMMatchedTradeRpt As CTMMatchedTradeRptDataTable
    
    Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
    
    Private tableFoDORDAVIOTransactionTrnHst As FoDORDAVIOTransactionTrnHstDataTable
    
    Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
    
    Private tablesp_MIDENOCustodianUploadProcess As sp_MIDENOCustodianUploadProcessDataTable
    
    Private tableModelPortfolioOverview As ModelPortfolioOverviewDataTable
    
    Private tableModelPortfolioFundList As ModelPortfolioFundListDataTable
    
    Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
    
    Private tableSELDALIX_MstClntPrd2 As SELDALIX_MstClntPrd2DataTable
    
    Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
    
    Private tableSELDALIX_MstJointAcct As SELDALIX_MstJointAcctDataTable
    
    Private tableSELDALIX_MstClient2 As SELDALIX_MstClient2DataTable
    
    Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
    
    Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
    
    Private tableSELDALIX_MstClient As SELDALIX_MstClientDataTable
    
    Private tableTmpFENNODEX_AIMS_TradeImport_Sec As TmpFENNODEX_AIMS_TradeImport_SecDataTable
    
    Private tableSELDALIX_SyncAmlataggingToFundGrpAssign As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
    
    Private tableTmpFENNODEX_AIMS_TradeImport As TmpFENNODEX_AIMS_TradeImportDataTable
    
    Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
    
    Private tableSELDALIX_GetForceSellTransaction As SELDALIX_GetForceSellTransactionDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
            End If
            If (Not (ds.Tables("FoDORDAVIOInstructionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnDataTable(ds.Tables("FoDORDAVIOInstructionTrn")))
            End If
            If (Not (ds.Tables("FoCTMMapStockPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoCTMMapStockPdfDataTable(ds.Tables("FoCTMMapStockPdf")))
            End If
            If (Not (ds.Tables("LorvoVexPositionMstHst_Overview")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexPositionMstHst_OverviewDataTable(ds.Tables("LorvoVexPositionMstHst_Overview")))
            End If
            If (Not (ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable(ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadFieldCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadFieldCalsavoDataTable(ds.Tables("FoDORDAVIOUploadFieldCalsavo")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadSourceIDCalsavoDataTable(ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")))
            End If
            If (Not (ds.Tables("FoDORDAVIOUploadMapCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOUploadMapCalsavoDataTable(ds.Tables("FoDORDAVIOUploadMapCalsavo")))
            End If
            If (Not (ds.Tables("FoIntBloombergAIMTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoIntBloombergAIMTrnDataTable(ds.Tables("FoIntBloombergAIMTrn")))
            End If
            If (Not (ds.Tables("FoCTMPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoCTMPositionTrnDataTable(ds.Tables("FoCTMPositionTrn")))
            End If
            If (Not (ds.Tables("CTMMatchedTradeRpt")) Is Nothing) Then
                MyBase.Tables.Add(New CTMMatchedTradeRptDataTable(ds.Tables("CTMMatchedTradeRpt")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnDataTable(ds.Tables("FoDORDAVIOTransactionTrn")))
            End If
            If (Not (ds.Tables("FoDORDAVIOTransactionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOTransactionTrnHstDataTable(ds.Tables("FoDORDAVIOTransactionTrnHst")))
            End If
            If (Not (ds.Tables("FoCTMMapFundPdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoCTMMapFundPdfDataTable(ds.Tables("FoCTMMapFundPdf")))
            End If
            If (Not (ds.Tables("sp_MIDENOCustodianUploadProcess")) Is Nothing) Then
                MyBase.Tables.Add(New sp_MIDENOCustodianUploadProcessDataTable(ds.Tables("sp_MIDENOCustodianUploadProcess")))
            End If
            If (Not (ds.Tables("ModelPortfolioOverview")) Is Nothing) Then
                MyBase.Tables.Add(New ModelPortfolioOverviewDataTable(ds.Tables("ModelPortfolioOverview")))
            End If
            If (Not (ds.Tables("ModelPortfolioFundList")) Is Nothing) Then
                MyBase.Tables.Add(New ModelPortfolioFundListDataTable(ds.Tables("ModelPortfolioFundList")))
            End If
            If (Not (ds.Tables("ModelPortfolioFundDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ModelPortfolioFundDetailsDataTable(ds.Tables("ModelPortfolioFundDetails")))
            End If
            If (Not (ds.Tables("SELDALIX_MstClntPrd2")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstClntPrd2DataTable(ds.Tables("SELDALIX_MstClntPrd2")))
            End If
            If (Not (ds.Tables("FENNODEX_AIMS_CorpAction")) Is Nothing) Then
                MyBase.Tables.Add(New FENNODEX_AIMS_CorpActionDataTable(ds.Tables("FENNODEX_AIMS_CorpAction")))
            End If
            If (Not (ds.Tables("SELDALIX_MstJointAcct")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstJointAcctDataTable(ds.Tables("SELDALIX_MstJointAcct")))
            End If
            If (Not (ds.Tables("SELDALIX_MstClient2")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstClient2DataTable(ds.Tables("SELDALIX_MstClient2")))
            End If
            If (Not (ds.Tables("SELDALIX_MstClntFBank")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstClntFBankDataTable(ds.Tables("SELDALIX_MstClntFBank")))
            End If
            If (Not (ds.Tables("SELDALIX_TrnTrust")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_TrnTrustDataTable(ds.Tables("SELDALIX_TrnTrust")))
            End If
            If (Not (ds.Tables("SELDALIX_MstClient")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstClientDataTable(ds.Tables("SELDALIX_MstClient")))
            End If
            If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")) Is Nothing) Then
                MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImport_SecDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")))
            End If
            If (Not (ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable(ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")))
            End If
            If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport")) Is Nothing) Then
                MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImportDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport")))
            End If
            If (Not (ds.Tables("SELDALIX_MstClient_GetSI")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_MstClient_GetSIDataTable(ds.Tables("SELDALIX_MstClient_GetSI")))
            End If
            If (Not (ds.Tables("SELDALIX_GetForceSellTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GetForceSellTransactionDataTable(ds.Tables("SELDALIX_GetForceSellTransaction")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOInstructionTrnHst() As FoDORDAVIOInstructionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOInstructionTrn() As FoDORDAVIOInstructionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoCTMMapStockPdf() As FoCTMMapStockPdfDataTable
        Get
            Return Me.tableFoCTMMapStockPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexPositionMstHst_Overview() As LorvoVexPositionMstHst_OverviewDataTable
        Get
            Return Me.tableLorvoVexPositionMstHst_Overview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property pLorvoVexNavTwrrHstProductMarketValueChartData() As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        Get
            Return Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOUploadFieldCalsavo() As FoDORDAVIOUploadFieldCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadFieldCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOUploadSourceIDCalsavo() As FoDORDAVIOUploadSourceIDCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadSourceIDCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOUploadMapCalsavo() As FoDORDAVIOUploadMapCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadMapCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
        Get
            Return Me.tableFoIntBloombergAIMTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoCTMPositionTrn() As FoCTMPositionTrnDataTable
        Get
            Return Me.tableFoCTMPositionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CTMMatchedTradeRpt() As CTMMatchedTradeRptDataTable
        Get
            Return Me.tableCTMMatchedTradeRpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOTransactionTrn() As FoDORDAVIOTransactionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoDORDAVIOTransactionTrnHst() As FoDORDAVIOTransactionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FoCTMMapFundPdf() As FoCTMMapFundPdfDataTable
        Get
            Return Me.tableFoCTMMapFundPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sp_MIDENOCustodianUploadProcess() As sp_MIDENOCustodianUploadProcessDataTable
        Get
            Return Me.tablesp_MIDENOCustodianUploadProcess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ModelPortfolioOverview() As ModelPortfolioOverviewDataTable
        Get
            Return Me.tableModelPortfolioOverview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ModelPortfolioFundList() As ModelPortfolioFundListDataTable
        Get
            Return Me.tableModelPortfolioFundList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ModelPortfolioFundDetails() As ModelPortfolioFundDetailsDataTable
        Get
            Return Me.tableModelPortfolioFundDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstClntPrd2() As SELDALIX_MstClntPrd2DataTable
        Get
            Return Me.tableSELDALIX_MstClntPrd2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FENNODEX_AIMS_CorpAction() As FENNODEX_AIMS_CorpActionDataTable
        Get
            Return Me.tableFENNODEX_AIMS_CorpAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstJointAcct() As SELDALIX_MstJointAcctDataTable
        Get
            Return Me.tableSELDALIX_MstJointAcct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstClient2() As SELDALIX_MstClient2DataTable
        Get
            Return Me.tableSELDALIX_MstClient2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstClntFBank() As SELDALIX_MstClntFBankDataTable
        Get
            Return Me.tableSELDALIX_MstClntFBank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_TrnTrust() As SELDALIX_TrnTrustDataTable
        Get
            Return Me.tableSELDALIX_TrnTrust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstClient() As SELDALIX_MstClientDataTable
        Get
            Return Me.tableSELDALIX_MstClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport_Sec() As TmpFENNODEX_AIMS_TradeImport_SecDataTable
        Get
            Return Me.tableTmpFENNODEX_AIMS_TradeImport_Sec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_SyncAmlataggingToFundGrpAssign() As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        Get
            Return Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport() As TmpFENNODEX_AIMS_TradeImportDataTable
        Get
            Return Me.tableTmpFENNODEX_AIMS_TradeImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_MstClient_GetSI() As SELDALIX_MstClient_GetSIDataTable
        Get
            Return Me.tableSELDALIX_MstClient_GetSI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SELDALIX_GetForceSellTransaction() As SELDALIX_GetForceSellTransactionDataTable
        Get
            Return Me.tableSELDALIX_GetForceSellTransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
End Class
End Namespace
