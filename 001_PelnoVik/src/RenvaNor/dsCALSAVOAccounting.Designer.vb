Namespace RenvaNor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOAccounting"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Private tableaaDORDAVIOAssetClassCalsavo As aaDORDAVIOAssetClassCalsavoDataTable
    
    Private tableaaDORDAVIOFinancialInstCalsavo As aaDORDAVIOFinancialInstCalsavoDataTable
    
    Private tableaaDORDAVIOFinGrouping1Calsavo As aaDORDAVIOFinGrouping1CalsavoDataTable
    
    Private tableaaDORDAVIOFinGrouping2Calsavo As aaDORDAVIOFinGrouping2CalsavoDataTable
    
    Private tableaaDORDAVIOFinGroupingCalsavo As aaDORDAVIOFinGroupingCalsavoDataTable
    
    Private tableaaDORDAVIOPaymentModeCalsavo As aaDORDAVIOPaymentModeCalsavoDataTable
    
    Private tableBoAAAGLChartCalsavo As BoAAAGLChartCalsavoDataTable
    
    Private tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
    
    Private tablepaaDORDAVIOPaymentModeCalsavoLookUp As paaDORDAVIOPaymentModeCalsavoLookUpDataTable
    
    Private tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
    
    Private tableBoAAAGLMapLibraryCalsavo As BoAAAGLMapLibraryCalsavoDataTable
    
    Private tablepaaDORDAVIOBankAccountCalsavoSelectBankGL As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
    
    Private tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
    
    Private tablepBoAAAGLChartCalsavoSelectForMJ As pBoAAAGLChartCalsavoSelectForMJDataTable
    
    Private tablespRptDEWithDist As spRptDEWithDistDataTable
        
    Private tablefn_GetTrnAccGLCode As fn_GetTrnAccGLCodeDataTable
    
    Private tablefn_GetMstAccGLCode As fn_GetMstAccGLCodeDataTable
    
    Private tablefn_GetSettAccGLCode As fn_GetSettAccGLCodeDataTable
    
    Private tablesp_GetMstAccGLCode As sp_GetMstAccGLCodeDataTable
    
    Private tableLorvoVexFeeAccrualTypeCalsavo As LorvoVexFeeAccrualTypeCalsavoDataTable
    
    Private tableaaDORDAVIOFinGrouping3Calsavo As aaDORDAVIOFinGrouping3CalsavoDataTable
    
    Private tableBoAAAGLAssetFinGrpCalsavo As BoAAAGLAssetFinGrpCalsavoDataTable
    
    Private tableaaDORDAVIOSettlementCodeCalsavo As aaDORDAVIOSettlementCodeCalsavoDataTable
    
    Private tablesp_GetGLItemCode As sp_GetGLItemCodeDataTable
    
    Private tablespCreateFeeAccrualJournalPMEOM As spCreateFeeAccrualJournalPMEOMDataTable
    
    Private tablespCreateFeeAccrualPMEOMPmtJournal As spCreateFeeAccrualPMEOMPmtJournalDataTable
    
    Private tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
    
    Private tablespGenAdHocMJ As spGenAdHocMJDataTable
    
    Private tableaaDORDAVIOBankAccountCalsavoSql As aaDORDAVIOBankAccountCalsavoSqlDataTable
    
    Private tableLorvoVexFeeAccrualCalsavo As LorvoVexFeeAccrualCalsavoDataTable
    
    Private tableLorvoVexFeeAccrualTempTrn As LorvoVexFeeAccrualTempTrnDataTable
    
    Private tableLorvoVexFeeAccrualTrnHst As LorvoVexFeeAccrualTrnHstDataTable
    
    Private tablespWrapAccountForceSelling As spWrapAccountForceSellingDataTable
    
    Private tablespCreateWrapFeeAccrualJournal As spCreateWrapFeeAccrualJournalDataTable
    
    Private tableLorvoVexWrapFeeAccrualTmpPmt As LorvoVexWrapFeeAccrualTmpPmtDataTable
    
    Private tableLorvoVexFeeAccrualEOMTmpPmt As LorvoVexFeeAccrualEOMTmpPmtDataTable
    
    Private tablespCreateWrapFeePmtJournal As spCreateWrapFeePmtJournalDataTable
    
    Private tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
    
    Private tablespAutoWrapFeeSetOff As spAutoWrapFeeSetOffDataTable
    
    Private tableLorvoVexWrapFeeAccrualHst As LorvoVexWrapFeeAccrualHstDataTable
    
    Private tablepGetAutoWrapFeePaymentData As pGetAutoWrapFeePaymentDataDataTable
    
    Private tablespCreateBankInterestMonthEnd As spCreateBankInterestMonthEndDataTable
    
    Private tableaaDORDAVIOBankAccountCalsavo As aaDORDAVIOBankAccountCalsavoDataTable
    Private tablespCreateMarginInterestJournal As spCreateMarginInterestJournalDataTable
    Private tablespCreateFeeAccrualJournal As spCreateFeeAccrualJournalDataTable
    
    Private tableLorvoVexWrapFeeAccrualHst_FundList As LorvoVexWrapFeeAccrualHst_FundListDataTable
   
    Private tableGetFundBizDateBankBalance As GetFundBizDateBankBalanceDataTable
    Private tablespSELDALIXNonWrapNPRSCashTransfer As spSELDALIXNonWrapNPRSCashTransferDataTable
    Private tableLorvoVexFeeAccrualEOMHst As LorvoVexFeeAccrualEOMHstDataTable
    Private relationFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo As Global.System.Data.DataRelation
    Private relationFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo As Global.System.Data.DataRelation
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
            If (Not (ds.Tables("aaDORDAVIOAssetClassCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAssetClassCalsavoDataTable(ds.Tables("aaDORDAVIOAssetClassCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinancialInstCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinancialInstCalsavoDataTable(ds.Tables("aaDORDAVIOFinancialInstCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping1Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping1CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping1Calsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping2Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping2CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping2Calsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGroupingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGroupingCalsavoDataTable(ds.Tables("aaDORDAVIOFinGroupingCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPaymentModeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPaymentModeCalsavoDataTable(ds.Tables("aaDORDAVIOPaymentModeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGLChartCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLChartCalsavoDataTable(ds.Tables("BoAAAGLChartCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable(ds.Tables("paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity")))
            End If
            If (Not (ds.Tables("paaDORDAVIOPaymentModeCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOPaymentModeCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOPaymentModeCalsavoLookUp")))
            End If
            If (Not (ds.Tables("pBoAAAGLChartCalsavoSelectRecCntBlockCnt")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable(ds.Tables("pBoAAAGLChartCalsavoSelectRecCntBlockCnt")))
            End If
            If (Not (ds.Tables("BoAAAGLMapLibraryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLMapLibraryCalsavoDataTable(ds.Tables("BoAAAGLMapLibraryCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccountCalsavoSelectBankGL")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable(ds.Tables("paaDORDAVIOBankAccountCalsavoSelectBankGL")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccCalsavoLookupByPaymentEntity")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable(ds.Tables("paaDORDAVIOBankAccCalsavoLookupByPaymentEntity")))
            End If
            If (Not (ds.Tables("pBoAAAGLChartCalsavoSelectForMJ")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAGLChartCalsavoSelectForMJDataTable(ds.Tables("pBoAAAGLChartCalsavoSelectForMJ")))
            End If
            If (Not (ds.Tables("spRptDEWithDist")) Is Nothing) Then
                MyBase.Tables.Add(New spRptDEWithDistDataTable(ds.Tables("spRptDEWithDist")))
            End If
            If (Not (ds.Tables("fn_GetTrnAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetTrnAccGLCodeDataTable(ds.Tables("fn_GetTrnAccGLCode")))
            End If
            If (Not (ds.Tables("fn_GetMstAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetMstAccGLCodeDataTable(ds.Tables("fn_GetMstAccGLCode")))
            End If
            If (Not (ds.Tables("fn_GetSettAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetSettAccGLCodeDataTable(ds.Tables("fn_GetSettAccGLCode")))
            End If
            If (Not (ds.Tables("sp_GetMstAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstAccGLCodeDataTable(ds.Tables("sp_GetMstAccGLCode")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTypeCalsavoDataTable(ds.Tables("LorvoVexFeeAccrualTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping3Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping3CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping3Calsavo")))
            End If
            If (Not (ds.Tables("BoAAAGLAssetFinGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLAssetFinGrpCalsavoDataTable(ds.Tables("BoAAAGLAssetFinGrpCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSettlementCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSettlementCodeCalsavoDataTable(ds.Tables("aaDORDAVIOSettlementCodeCalsavo")))
            End If
            If (Not (ds.Tables("sp_GetGLItemCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetGLItemCodeDataTable(ds.Tables("sp_GetGLItemCode")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualJournalPMEOM")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualJournalPMEOMDataTable(ds.Tables("spCreateFeeAccrualJournalPMEOM")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualPMEOMPmtJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualPMEOMPmtJournalDataTable(ds.Tables("spCreateFeeAccrualPMEOMPmtJournal")))
            End If
            If (Not (ds.Tables("pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable(ds.Tables("pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate")))
            End If
            If (Not (ds.Tables("spGenAdHocMJ")) Is Nothing) Then
                MyBase.Tables.Add(New spGenAdHocMJDataTable(ds.Tables("spGenAdHocMJ")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountCalsavoSql")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountCalsavoSqlDataTable(ds.Tables("aaDORDAVIOBankAccountCalsavoSql")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualCalsavoDataTable(ds.Tables("LorvoVexFeeAccrualCalsavo")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTempTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTempTrnDataTable(ds.Tables("LorvoVexFeeAccrualTempTrn")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTrnHstDataTable(ds.Tables("LorvoVexFeeAccrualTrnHst")))
            End If
            If (Not (ds.Tables("spWrapAccountForceSelling")) Is Nothing) Then
                MyBase.Tables.Add(New spWrapAccountForceSellingDataTable(ds.Tables("spWrapAccountForceSelling")))
            End If
            If (Not (ds.Tables("spCreateWrapFeeAccrualJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateWrapFeeAccrualJournalDataTable(ds.Tables("spCreateWrapFeeAccrualJournal")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualTmpPmt")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualTmpPmtDataTable(ds.Tables("LorvoVexWrapFeeAccrualTmpPmt")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualEOMTmpPmt")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualEOMTmpPmtDataTable(ds.Tables("LorvoVexFeeAccrualEOMTmpPmt")))
            End If
            If (Not (ds.Tables("spCreateWrapFeePmtJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateWrapFeePmtJournalDataTable(ds.Tables("spCreateWrapFeePmtJournal")))
            End If
            If (Not (ds.Tables("pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable(ds.Tables("pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate")))
            End If
            If (Not (ds.Tables("spAutoWrapFeeSetOff")) Is Nothing) Then
                MyBase.Tables.Add(New spAutoWrapFeeSetOffDataTable(ds.Tables("spAutoWrapFeeSetOff")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualHstDataTable(ds.Tables("LorvoVexWrapFeeAccrualHst")))
            End If
            If (Not (ds.Tables("pGetAutoWrapFeePaymentData")) Is Nothing) Then
                MyBase.Tables.Add(New pGetAutoWrapFeePaymentDataDataTable(ds.Tables("pGetAutoWrapFeePaymentData")))
            End If
            If (Not (ds.Tables("spCreateBankInterestMonthEnd")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateBankInterestMonthEndDataTable(ds.Tables("spCreateBankInterestMonthEnd")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountCalsavoDataTable(ds.Tables("aaDORDAVIOBankAccountCalsavo")))
            End If
            If (Not (ds.Tables("spCreateMarginInterestJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateMarginInterestJournalDataTable(ds.Tables("spCreateMarginInterestJournal")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualJournalDataTable(ds.Tables("spCreateFeeAccrualJournal")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualHst_FundList")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualHst_FundListDataTable(ds.Tables("LorvoVexWrapFeeAccrualHst_FundList")))
            End If
            If (Not (ds.Tables("GetFundBizDateBankBalance")) Is Nothing) Then
                MyBase.Tables.Add(New GetFundBizDateBankBalanceDataTable(ds.Tables("GetFundBizDateBankBalance")))
            End If
            If (Not (ds.Tables("spSELDALIXNonWrapNPRSCashTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New spSELDALIXNonWrapNPRSCashTransferDataTable(ds.Tables("spSELDALIXNonWrapNPRSCashTransfer")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualEOMHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualEOMHstDataTable(ds.Tables("LorvoVexFeeAccrualEOMHst")))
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
    Public ReadOnly Property aaDORDAVIOAssetClassCalsavo() As aaDORDAVIOAssetClassCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAssetClassCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFinancialInstCalsavo() As aaDORDAVIOFinancialInstCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFinancialInstCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFinGrouping1Calsavo() As aaDORDAVIOFinGrouping1CalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFinGrouping1Calsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFinGrouping2Calsavo() As aaDORDAVIOFinGrouping2CalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFinGrouping2Calsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFinGroupingCalsavo() As aaDORDAVIOFinGroupingCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFinGroupingCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOPaymentModeCalsavo() As aaDORDAVIOPaymentModeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOPaymentModeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAGLChartCalsavo() As BoAAAGLChartCalsavoDataTable
        Get
            Return Me.tableBoAAAGLChartCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
        Get
            Return Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOPaymentModeCalsavoLookUp() As paaDORDAVIOPaymentModeCalsavoLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAAGLChartCalsavoSelectRecCntBlockCnt() As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
        Get
            Return Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAGLMapLibraryCalsavo() As BoAAAGLMapLibraryCalsavoDataTable
        Get
            Return Me.tableBoAAAGLMapLibraryCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOBankAccountCalsavoSelectBankGL() As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
        Get
            Return Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOBankAccCalsavoLookupByPaymentEntity() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        Get
            Return Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAAGLChartCalsavoSelectForMJ() As pBoAAAGLChartCalsavoSelectForMJDataTable
        Get
            Return Me.tablepBoAAAGLChartCalsavoSelectForMJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spRptDEWithDist() As spRptDEWithDistDataTable
        Get
            Return Me.tablespRptDEWithDist
        End Get
    End Property
End Class
End Namespace
