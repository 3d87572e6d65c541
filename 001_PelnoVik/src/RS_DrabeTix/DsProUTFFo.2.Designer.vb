Option Strict Off
Option Explicit On


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpUTFDailyIncomeDistTrn() As tmpUTFDailyIncomeDistTrnDataTable
        Get
            Return Me.tabletmpUTFDailyIncomeDistTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGenDailyIncomeDistTrn() As spGenDailyIncomeDistTrnDataTable
        Get
            Return Me.tablespGenDailyIncomeDistTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUTFMatchingProcessRetail() As spUTFMatchingProcessRetailDataTable
        Get
            Return Me.tablespUTFMatchingProcessRetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaUTFSecurityPdf() As aaUTFSecurityPdfDataTable
        Get
            Return Me.tableaaUTFSecurityPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetCommisionChargesRate() As sp_GetCommisionChargesRateDataTable
        Get
            Return Me.tablesp_GetCommisionChargesRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpUTFDailyIncomeWithFundName() As tmpUTFDailyIncomeWithFundNameDataTable
        Get
            Return Me.tabletmpUTFDailyIncomeWithFundName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_tmpUTFDailyIncomeDistTrnGetData() As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
        Get
            Return Me.tablesp_tmpUTFDailyIncomeDistTrnGetData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoUTFLoaddataorder() As FoUTFLoaddataorderDataTable
        Get
            Return Me.tableFoUTFLoaddataorder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateUTFOrderIDByTrnID() As spUpdateUTFOrderIDByTrnIDDataTable
        Get
            Return Me.tablespUpdateUTFOrderIDByTrnID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUTFMatchingProcess() As spUTFMatchingProcessDataTable
        Get
            Return Me.tablespUTFMatchingProcess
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
        Dim cln As DsProUTFFo = CType(MyBase.Clone,DsProUTFFo)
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
            If (Not (ds.Tables("pFoUTFSwitchTrn")) Is Nothing) Then
                MyBase.Tables.Add(New pFoUTFSwitchTrnDataTable(ds.Tables("pFoUTFSwitchTrn")))
            End If
            If (Not (ds.Tables("sp_UTFGetCurrentUnitnValueForRedeemption")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable(ds.Tables("sp_UTFGetCurrentUnitnValueForRedeemption")))
            End If
            If (Not (ds.Tables("pGetUTFSetDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetUTFSetDateDataTable(ds.Tables("pGetUTFSetDate")))
            End If
            If (Not (ds.Tables("sp_GetUnitTransferByDateNGroupID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetUnitTransferByDateNGroupIDDataTable(ds.Tables("sp_GetUnitTransferByDateNGroupID")))
            End If
            If (Not (ds.Tables("aaUTFIncomeDistMethodCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFIncomeDistMethodCalsavoDataTable(ds.Tables("aaUTFIncomeDistMethodCalsavo")))
            End If
            If (Not (ds.Tables("spUTFTrnProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFTrnProcessDataTable(ds.Tables("spUTFTrnProcess")))
            End If
            If (Not (ds.Tables("BoUTFProcessSequenceCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoUTFProcessSequenceCalsavoDataTable(ds.Tables("BoUTFProcessSequenceCalsavo")))
            End If
            If (Not (ds.Tables("BoUTFProcessGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoUTFProcessGrpCalsavoDataTable(ds.Tables("BoUTFProcessGrpCalsavo")))
            End If
            If (Not (ds.Tables("aaUTFTransactionLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFTransactionLimitCalsavoDataTable(ds.Tables("aaUTFTransactionLimitCalsavo")))
            End If
            If (Not (ds.Tables("UTFEntryView")) Is Nothing) Then
                MyBase.Tables.Add(New UTFEntryViewDataTable(ds.Tables("UTFEntryView")))
            End If
            If (Not (ds.Tables("sp_CheckUTFFOPos")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CheckUTFFOPosDataTable(ds.Tables("sp_CheckUTFFOPos")))
            End If
            If (Not (ds.Tables("spGenIncomeDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIncomeDistributionDataTable(ds.Tables("spGenIncomeDistribution")))
            End If
            If (Not (ds.Tables("spEODUpdateReInvUnit")) Is Nothing) Then
                MyBase.Tables.Add(New spEODUpdateReInvUnitDataTable(ds.Tables("spEODUpdateReInvUnit")))
            End If
            If (Not (ds.Tables("spResetIncomeDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New spResetIncomeDistributionDataTable(ds.Tables("spResetIncomeDistribution")))
            End If
            If (Not (ds.Tables("spIncomeDistAccUnitsDetails")) Is Nothing) Then
                MyBase.Tables.Add(New spIncomeDistAccUnitsDetailsDataTable(ds.Tables("spIncomeDistAccUnitsDetails")))
            End If
            If (Not (ds.Tables("pGetCrCnSumbyValueDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCrCnSumbyValueDateDataTable(ds.Tables("pGetCrCnSumbyValueDate")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnDataTable(ds.Tables("BoAAAUPricingTrn")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnDataTable(ds.Tables("BoAAAUPricingInputTrn")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnSettleDate")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnSettleDateDataTable(ds.Tables("BoAAAUPricingInputTrnSettleDate")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnPerfEqual")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnPerfEqualDataTable(ds.Tables("BoAAAUPricingInputTrnPerfEqual")))
            End If
            If (Not (ds.Tables("_Setting")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingDataTable(ds.Tables("_Setting")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundCalsavoDataTable(ds.Tables("aaDORDAVIOFundCalsavo")))
            End If
            If (Not (ds.Tables("spAutoCreateMaturedFundOPOrder")) Is Nothing) Then
                MyBase.Tables.Add(New spAutoCreateMaturedFundOPOrderDataTable(ds.Tables("spAutoCreateMaturedFundOPOrder")))
            End If
            If (Not (ds.Tables("spUTFExecuteModule")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFExecuteModuleDataTable(ds.Tables("spUTFExecuteModule")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectUTFCurCorp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectUTFCurCorpDataTable(ds.Tables("pLorvoVexPositionMstHstSelectUTFCurCorp")))
            End If
            If (Not (ds.Tables("sp_UTFCoolingOff")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFCoolingOffDataTable(ds.Tables("sp_UTFCoolingOff")))
            End If
            If (Not (ds.Tables("aaUTFAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFAttributeCalsavoDataTable(ds.Tables("aaUTFAttributeCalsavo")))
            End If
            If (Not (ds.Tables("aaUTFAttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFAttributeCodeCalsavoDataTable(ds.Tables("aaUTFAttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("aaUTFRSPCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFRSPCalsavoDataTable(ds.Tables("aaUTFRSPCalsavo")))
            End If
            If (Not (ds.Tables("sp_UTFGetStockPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetStockPriceDataTable(ds.Tables("sp_UTFGetStockPrice")))
            End If
            If (Not (ds.Tables("BoUTFUnitPricesTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoUTFUnitPricesTrnDataTable(ds.Tables("BoUTFUnitPricesTrn")))
            End If
            If (Not (ds.Tables("sp_UTFGetEditnReversalView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetEditnReversalViewDataTable(ds.Tables("sp_UTFGetEditnReversalView")))
            End If
            If (Not (ds.Tables("spSimulateIncomeDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New spSimulateIncomeDistributionDataTable(ds.Tables("spSimulateIncomeDistribution")))
            End If
            If (Not (ds.Tables("spUTFMatchingProcessEdit")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFMatchingProcessEditDataTable(ds.Tables("spUTFMatchingProcessEdit")))
            End If
            If (Not (ds.Tables("spUTFUpdateInterSwitchInValue")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFUpdateInterSwitchInValueDataTable(ds.Tables("spUTFUpdateInterSwitchInValue")))
            End If
            If (Not (ds.Tables("TrnImportFile")) Is Nothing) Then
                MyBase.Tables.Add(New TrnImportFileDataTable(ds.Tables("TrnImportFile")))
            End If
            If (Not (ds.Tables("TrnClientBank")) Is Nothing) Then
                MyBase.Tables.Add(New TrnClientBankDataTable(ds.Tables("TrnClientBank")))
            End If
            If (Not (ds.Tables("TrnImportFileMap")) Is Nothing) Then
                MyBase.Tables.Add(New TrnImportFileMapDataTable(ds.Tables("TrnImportFileMap")))
            End If
            If (Not (ds.Tables("TrnMessage")) Is Nothing) Then
                MyBase.Tables.Add(New TrnMessageDataTable(ds.Tables("TrnMessage")))
            End If
            If (Not (ds.Tables("TempVVMapping")) Is Nothing) Then
                MyBase.Tables.Add(New TempVVMappingDataTable(ds.Tables("TempVVMapping")))
            End If
            If (Not (ds.Tables("aaUTFCorporateEvent")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFCorporateEventDataTable(ds.Tables("aaUTFCorporateEvent")))
            End If
            If (Not (ds.Tables("paaUTFCorporateEventSelectStatus")) Is Nothing) Then
                MyBase.Tables.Add(New paaUTFCorporateEventSelectStatusDataTable(ds.Tables("paaUTFCorporateEventSelectStatus")))
            End If
            If (Not (ds.Tables("sp_GetDataAfterUTFCorpEvent")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetDataAfterUTFCorpEventDataTable(ds.Tables("sp_GetDataAfterUTFCorpEvent")))
            End If
            If (Not (ds.Tables("TrnRSP")) Is Nothing) Then
                MyBase.Tables.Add(New TrnRSPDataTable(ds.Tables("TrnRSP")))
            End If
            If (Not (ds.Tables("aaUTFComCategoryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFComCategoryCalsavoDataTable(ds.Tables("aaUTFComCategoryCalsavo")))
            End If
            If (Not (ds.Tables("spUTFFoListing")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFFoListingDataTable(ds.Tables("spUTFFoListing")))
            End If
            If (Not (ds.Tables("aaUTFRSPOrderHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFRSPOrderHstDataTable(ds.Tables("aaUTFRSPOrderHst")))
            End If
            If (Not (ds.Tables("FoUTFPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoUTFPositionTrnDataTable(ds.Tables("FoUTFPositionTrn")))
            End If
            If (Not (ds.Tables("FoUTFPositionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoUTFPositionTrnHstDataTable(ds.Tables("FoUTFPositionTrnHst")))
            End If
            If (Not (ds.Tables("spGetIncDistributionUnit")) Is Nothing) Then
                MyBase.Tables.Add(New spGetIncDistributionUnitDataTable(ds.Tables("spGetIncDistributionUnit")))
            End If
            If (Not (ds.Tables("sp_UTFGetInterSwitchEditing")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetInterSwitchEditingDataTable(ds.Tables("sp_UTFGetInterSwitchEditing")))
            End If
            If (Not (ds.Tables("sp_UTFGetInterSwitchView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetInterSwitchViewDataTable(ds.Tables("sp_UTFGetInterSwitchView")))
            End If
            If (Not (ds.Tables("sp_UTFGetOrderDetails")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UTFGetOrderDetailsDataTable(ds.Tables("sp_UTFGetOrderDetails")))
            End If
            If (Not (ds.Tables("pGetFoUTFTranApprovalByTradeDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetFoUTFTranApprovalByTradeDateDataTable(ds.Tables("pGetFoUTFTranApprovalByTradeDate")))
            End If
            If (Not (ds.Tables("aaUTFIncomeDistEvent")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFIncomeDistEventDataTable(ds.Tables("aaUTFIncomeDistEvent")))
            End If
            If (Not (ds.Tables("aaUTFRSPOrderHstArch")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFRSPOrderHstArchDataTable(ds.Tables("aaUTFRSPOrderHstArch")))
            End If
            If (Not (ds.Tables("sp_GetUTFOrderByFundHouseNTradeDt")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetUTFOrderByFundHouseNTradeDtDataTable(ds.Tables("sp_GetUTFOrderByFundHouseNTradeDt")))
            End If
            If (Not (ds.Tables("pFoUTFPositionTrnCheckUTFTrnIDStatus")) Is Nothing) Then
                MyBase.Tables.Add(New pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable(ds.Tables("pFoUTFPositionTrnCheckUTFTrnIDStatus")))
            End If
            If (Not (ds.Tables("fn_GetUTFFloatPrice")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetUTFFloatPriceDataTable(ds.Tables("fn_GetUTFFloatPrice")))
            End If
            If (Not (ds.Tables("BoUTFDistTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoUTFDistTrnDataTable(ds.Tables("BoUTFDistTrn")))
            End If
            If (Not (ds.Tables("fn_UTFSetProcessAccDate")) Is Nothing) Then
                MyBase.Tables.Add(New fn_UTFSetProcessAccDateDataTable(ds.Tables("fn_UTFSetProcessAccDate")))
            End If
            If (Not (ds.Tables("tmpUTFDailyIncomeDistTrn")) Is Nothing) Then
                MyBase.Tables.Add(New tmpUTFDailyIncomeDistTrnDataTable(ds.Tables("tmpUTFDailyIncomeDistTrn")))
            End If
            If (Not (ds.Tables("spGenDailyIncomeDistTrn")) Is Nothing) Then
                MyBase.Tables.Add(New spGenDailyIncomeDistTrnDataTable(ds.Tables("spGenDailyIncomeDistTrn")))
            End If
            If (Not (ds.Tables("spUTFMatchingProcessRetail")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFMatchingProcessRetailDataTable(ds.Tables("spUTFMatchingProcessRetail")))
            End If
            If (Not (ds.Tables("aaUTFSecurityPdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaUTFSecurityPdfDataTable(ds.Tables("aaUTFSecurityPdf")))
            End If
            If (Not (ds.Tables("sp_GetCommisionChargesRate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCommisionChargesRateDataTable(ds.Tables("sp_GetCommisionChargesRate")))
            End If
            If (Not (ds.Tables("tmpUTFDailyIncomeWithFundName")) Is Nothing) Then
                MyBase.Tables.Add(New tmpUTFDailyIncomeWithFundNameDataTable(ds.Tables("tmpUTFDailyIncomeWithFundName")))
            End If
            If (Not (ds.Tables("sp_tmpUTFDailyIncomeDistTrnGetData")) Is Nothing) Then
                MyBase.Tables.Add(New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable(ds.Tables("sp_tmpUTFDailyIncomeDistTrnGetData")))
            End If
            If (Not (ds.Tables("FoUTFLoadDataOrder")) Is Nothing) Then
                MyBase.Tables.Add(New FoUTFLoaddataorderDataTable(ds.Tables("FoUTFLoadDataOrder")))
            End If
            If (Not (ds.Tables("spUpdateUTFOrderIDByTrnID")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateUTFOrderIDByTrnIDDataTable(ds.Tables("spUpdateUTFOrderIDByTrnID")))
            End If
            If (Not (ds.Tables("spUTFMatchingProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spUTFMatchingProcessDataTable(ds.Tables("spUTFMatchingProcess")))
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
