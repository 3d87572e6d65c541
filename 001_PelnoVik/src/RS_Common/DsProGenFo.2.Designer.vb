Option Strict Off
Option Explicit On

Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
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
        Dim cln As DsProGenFo = CType(MyBase.Clone,DsProGenFo)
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
        Me.tableFoDORDAVIOInstructionTrnHst = CType(MyBase.Tables("FoDORDAVIOInstructionTrnHst"),FoDORDAVIOInstructionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrnHst.InitVars
            End If
        End If
        Me.tableFoDORDAVIOInstructionTrn = CType(MyBase.Tables("FoDORDAVIOInstructionTrn"),FoDORDAVIOInstructionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrn.InitVars
            End If
        End If
        Me.tableFoCTMMapStockPdf = CType(MyBase.Tables("FoCTMMapStockPdf"),FoCTMMapStockPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMMapStockPdf) Is Nothing) Then
                Me.tableFoCTMMapStockPdf.InitVars
            End If
        End If
        Me.tableLorvoVexPositionMstHst_Overview = CType(MyBase.Tables("LorvoVexPositionMstHst_Overview"),LorvoVexPositionMstHst_OverviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexPositionMstHst_Overview) Is Nothing) Then
                Me.tableLorvoVexPositionMstHst_Overview.InitVars
            End If
        End If
        Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = CType(MyBase.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData"),pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData) Is Nothing) Then
                Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadFieldCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadFieldCalsavo"),FoDORDAVIOUploadFieldCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadFieldCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadFieldCalsavo.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadSourceIDCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadSourceIDCalsavo"),FoDORDAVIOUploadSourceIDCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadSourceIDCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadSourceIDCalsavo.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadMapCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadMapCalsavo"),FoDORDAVIOUploadMapCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadMapCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadMapCalsavo.InitVars
            End If
        End If
        Me.tableFoIntBloombergAIMTrn = CType(MyBase.Tables("FoIntBloombergAIMTrn"),FoIntBloombergAIMTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoIntBloombergAIMTrn) Is Nothing) Then
                Me.tableFoIntBloombergAIMTrn.InitVars
            End If
        End If
        Me.tableFoCTMPositionTrn = CType(MyBase.Tables("FoCTMPositionTrn"),FoCTMPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMPositionTrn) Is Nothing) Then
                Me.tableFoCTMPositionTrn.InitVars
            End If
        End If
        Me.tableCTMMatchedTradeRpt = CType(MyBase.Tables("CTMMatchedTradeRpt"),CTMMatchedTradeRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCTMMatchedTradeRpt) Is Nothing) Then
                Me.tableCTMMatchedTradeRpt.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrn = CType(MyBase.Tables("FoDORDAVIOTransactionTrn"),FoDORDAVIOTransactionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrn.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrnHst = CType(MyBase.Tables("FoDORDAVIOTransactionTrnHst"),FoDORDAVIOTransactionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrnHst.InitVars
            End If
        End If
        Me.tableFoCTMMapFundPdf = CType(MyBase.Tables("FoCTMMapFundPdf"),FoCTMMapFundPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMMapFundPdf) Is Nothing) Then
                Me.tableFoCTMMapFundPdf.InitVars
            End If
        End If
        Me.tablesp_MIDENOCustodianUploadProcess = CType(MyBase.Tables("sp_MIDENOCustodianUploadProcess"),sp_MIDENOCustodianUploadProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_MIDENOCustodianUploadProcess) Is Nothing) Then
                Me.tablesp_MIDENOCustodianUploadProcess.InitVars
            End If
        End If
        Me.tableModelPortfolioOverview = CType(MyBase.Tables("ModelPortfolioOverview"),ModelPortfolioOverviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelPortfolioOverview) Is Nothing) Then
                Me.tableModelPortfolioOverview.InitVars
            End If
        End If
        Me.tableModelPortfolioFundList = CType(MyBase.Tables("ModelPortfolioFundList"),ModelPortfolioFundListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelPortfolioFundList) Is Nothing) Then
                Me.tableModelPortfolioFundList.InitVars
            End If
        End If
        Me.tableModelPortfolioFundDetails = CType(MyBase.Tables("ModelPortfolioFundDetails"),ModelPortfolioFundDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelPortfolioFundDetails) Is Nothing) Then
                Me.tableModelPortfolioFundDetails.InitVars
            End If
        End If
        Me.tableSELDALIX_MstClntPrd2 = CType(MyBase.Tables("SELDALIX_MstClntPrd2"),SELDALIX_MstClntPrd2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstClntPrd2) Is Nothing) Then
                Me.tableSELDALIX_MstClntPrd2.InitVars
            End If
        End If
        Me.tableFENNODEX_AIMS_CorpAction = CType(MyBase.Tables("FENNODEX_AIMS_CorpAction"),FENNODEX_AIMS_CorpActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFENNODEX_AIMS_CorpAction) Is Nothing) Then
                Me.tableFENNODEX_AIMS_CorpAction.InitVars
            End If
        End If
        Me.tableSELDALIX_MstJointAcct = CType(MyBase.Tables("SELDALIX_MstJointAcct"),SELDALIX_MstJointAcctDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstJointAcct) Is Nothing) Then
                Me.tableSELDALIX_MstJointAcct.InitVars
            End If
        End If
        Me.tableSELDALIX_MstClient2 = CType(MyBase.Tables("SELDALIX_MstClient2"),SELDALIX_MstClient2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstClient2) Is Nothing) Then
                Me.tableSELDALIX_MstClient2.InitVars
            End If
        End If
        Me.tableSELDALIX_MstClntFBank = CType(MyBase.Tables("SELDALIX_MstClntFBank"),SELDALIX_MstClntFBankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstClntFBank) Is Nothing) Then
                Me.tableSELDALIX_MstClntFBank.InitVars
            End If
        End If
        Me.tableSELDALIX_TrnTrust = CType(MyBase.Tables("SELDALIX_TrnTrust"),SELDALIX_TrnTrustDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_TrnTrust) Is Nothing) Then
                Me.tableSELDALIX_TrnTrust.InitVars
            End If
        End If
        Me.tableSELDALIX_MstClient = CType(MyBase.Tables("SELDALIX_MstClient"),SELDALIX_MstClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstClient) Is Nothing) Then
                Me.tableSELDALIX_MstClient.InitVars
            End If
        End If
        Me.tableTmpFENNODEX_AIMS_TradeImport_Sec = CType(MyBase.Tables("TmpFENNODEX_AIMS_TradeImport_Sec"),TmpFENNODEX_AIMS_TradeImport_SecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpFENNODEX_AIMS_TradeImport_Sec) Is Nothing) Then
                Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.InitVars
            End If
        End If
        Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign = CType(MyBase.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign"),SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign) Is Nothing) Then
                Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign.InitVars
            End If
        End If
        Me.tableTmpFENNODEX_AIMS_TradeImport = CType(MyBase.Tables("TmpFENNODEX_AIMS_TradeImport"),TmpFENNODEX_AIMS_TradeImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpFENNODEX_AIMS_TradeImport) Is Nothing) Then
                Me.tableTmpFENNODEX_AIMS_TradeImport.InitVars
            End If
        End If
        Me.tableSELDALIX_MstClient_GetSI = CType(MyBase.Tables("SELDALIX_MstClient_GetSI"),SELDALIX_MstClient_GetSIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_MstClient_GetSI) Is Nothing) Then
                Me.tableSELDALIX_MstClient_GetSI.InitVars
            End If
        End If
        Me.tableSELDALIX_GetForceSellTransaction = CType(MyBase.Tables("SELDALIX_GetForceSellTransaction"),SELDALIX_GetForceSellTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GetForceSellTransaction) Is Nothing) Then
                Me.tableSELDALIX_GetForceSellTransaction.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoDORDAVIOInstructionTrnHst = New FoDORDAVIOInstructionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrnHst)
        Me.tableFoDORDAVIOInstructionTrn = New FoDORDAVIOInstructionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrn)
        Me.tableFoCTMMapStockPdf = New FoCTMMapStockPdfDataTable()
        MyBase.Tables.Add(Me.tableFoCTMMapStockPdf)
        Me.tableLorvoVexPositionMstHst_Overview = New LorvoVexPositionMstHst_OverviewDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexPositionMstHst_Overview)
        Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable()
        MyBase.Tables.Add(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData)
        Me.tableFoDORDAVIOUploadFieldCalsavo = New FoDORDAVIOUploadFieldCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadFieldCalsavo)
        Me.tableFoDORDAVIOUploadSourceIDCalsavo = New FoDORDAVIOUploadSourceIDCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadSourceIDCalsavo)
        Me.tableFoDORDAVIOUploadMapCalsavo = New FoDORDAVIOUploadMapCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadMapCalsavo)
        Me.tableFoIntBloombergAIMTrn = New FoIntBloombergAIMTrnDataTable()
        MyBase.Tables.Add(Me.tableFoIntBloombergAIMTrn)
        Me.tableFoCTMPositionTrn = New FoCTMPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCTMPositionTrn)
        Me.tableCTMMatchedTradeRpt = New CTMMatchedTradeRptDataTable()
        MyBase.Tables.Add(Me.tableCTMMatchedTradeRpt)
        Me.tableFoDORDAVIOTransactionTrn = New FoDORDAVIOTransactionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrn)
        Me.tableFoDORDAVIOTransactionTrnHst = New FoDORDAVIOTransactionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrnHst)
        Me.tableFoCTMMapFundPdf = New FoCTMMapFundPdfDataTable()
        MyBase.Tables.Add(Me.tableFoCTMMapFundPdf)
        Me.tablesp_MIDENOCustodianUploadProcess = New sp_MIDENOCustodianUploadProcessDataTable()
        MyBase.Tables.Add(Me.tablesp_MIDENOCustodianUploadProcess)
        Me.tableModelPortfolioOverview = New ModelPortfolioOverviewDataTable()
        MyBase.Tables.Add(Me.tableModelPortfolioOverview)
        Me.tableModelPortfolioFundList = New ModelPortfolioFundListDataTable()
        MyBase.Tables.Add(Me.tableModelPortfolioFundList)
        Me.tableModelPortfolioFundDetails = New ModelPortfolioFundDetailsDataTable()
        MyBase.Tables.Add(Me.tableModelPortfolioFundDetails)
        Me.tableSELDALIX_MstClntPrd2 = New SELDALIX_MstClntPrd2DataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstClntPrd2)
        Me.tableFENNODEX_AIMS_CorpAction = New FENNODEX_AIMS_CorpActionDataTable()
        MyBase.Tables.Add(Me.tableFENNODEX_AIMS_CorpAction)
        Me.tableSELDALIX_MstJointAcct = New SELDALIX_MstJointAcctDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstJointAcct)
        Me.tableSELDALIX_MstClient2 = New SELDALIX_MstClient2DataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstClient2)
        Me.tableSELDALIX_MstClntFBank = New SELDALIX_MstClntFBankDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstClntFBank)
        Me.tableSELDALIX_TrnTrust = New SELDALIX_TrnTrustDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_TrnTrust)
        Me.tableSELDALIX_MstClient = New SELDALIX_MstClientDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstClient)
        Me.tableTmpFENNODEX_AIMS_TradeImport_Sec = New TmpFENNODEX_AIMS_TradeImport_SecDataTable()
        MyBase.Tables.Add(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec)
        Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign = New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign)
        Me.tableTmpFENNODEX_AIMS_TradeImport = New TmpFENNODEX_AIMS_TradeImportDataTable()
        MyBase.Tables.Add(Me.tableTmpFENNODEX_AIMS_TradeImport)
        Me.tableSELDALIX_MstClient_GetSI = New SELDALIX_MstClient_GetSIDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_MstClient_GetSI)
        Me.tableSELDALIX_GetForceSellTransaction = New SELDALIX_GetForceSellTransactionDataTable()
        MyBase.Tables.Add(Me.tableSELDALIX_GetForceSellTransaction)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOInstructionTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOInstructionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoCTMMapStockPdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexPositionMstHst_Overview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepLorvoVexNavTwrrHstProductMarketValueChartData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOUploadFieldCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOUploadSourceIDCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOUploadMapCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoIntBloombergAIMTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoCTMPositionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCTMMatchedTradeRpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOTransactionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOTransactionTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoCTMMapFundPdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_MIDENOCustodianUploadProcess() As Boolean
        Return false
    End Function
    
End Class
End Namespace
