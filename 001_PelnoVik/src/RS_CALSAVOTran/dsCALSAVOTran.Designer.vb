Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOTran"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Private tableaaDORDAVIOFundGrpAssignCalsavo As aaDORDAVIOFundGrpAssignCalsavoDataTable
    
    Private tableaaDORDAVIOFundTypeCalsavo As aaDORDAVIOFundTypeCalsavoDataTable
    
    Private tableaaDORDAVIOFundCalsavoLookUp As aaDORDAVIOFundCalsavoLookUpDataTable
    
    Private tablev_LorvoVexFundPrefixCalsavo As v_LorvoVexFundPrefixCalsavoDataTable
    
    Private tablepaaDORDAVIOFundCalsavoList As paaDORDAVIOFundCalsavoListDataTable
    
    Private tablepaaDORDAVIOFundCalsavoLookUp As paaDORDAVIOFundCalsavoLookUpDataTable
    
    Private tablepaaDORDAVIOFundGrpCalsavoLookUp As paaDORDAVIOFundGrpCalsavoLookUpDataTable
    
    Private tableaaDORDAVIOStrategyCalsavo As aaDORDAVIOStrategyCalsavoDataTable
    
    Private tableaaDORDAVIOStrategyStockCalsavo As aaDORDAVIOStrategyStockCalsavoDataTable
    
    Private tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
    
    Private tabletbl_aaDORDAVIOFundCALSAVOAll As tbl_aaDORDAVIOFundCALSAVOAllDataTable
    
    Private tableaaDORDAVIOFundGrpCalsavo As aaDORDAVIOFundGrpCalsavoDataTable
    
    Private tablepaaDORDAVIOSecurityCalsavoLookUp As paaDORDAVIOSecurityCalsavoLookUpDataTable
    
    Private tableaaDORDAVIOTaxPayerCalsavo As aaDORDAVIOTaxPayerCalsavoDataTable
    
    Private tableaaDORDAVIOSecurityCalsavo As aaDORDAVIOSecurityCalsavoDataTable
    
    Private tableaaAAAAMLAsdf As aaAAAAMLAsdfDataTable
    
    Private tabletbl_aaDORDAVIOSecurityCALSAVOAll As tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
    
    Private tableaaDORDAVIOAddressCalsavo As aaDORDAVIOAddressCalsavoDataTable
    
    Private tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo As aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
    
    Private tableTmpSecurityCalsavo As TmpSecurityCalsavoDataTable
    
    Private tableaaDORDAVIOFundCalsavo As aaDORDAVIOFundCalsavoDataTable
    
    Private tableaaDORDAVIOAmlaPrincipalCalsavo As aaDORDAVIOAmlaPrincipalCalsavoDataTable
    
    Private tableaaDORDAVIOAmlaTaggingCalsavo As aaDORDAVIOAmlaTaggingCalsavoDataTable
    
    Private tablespGetFundListByPrincipalNType As spGetFundListByPrincipalNTypeDataTable
    
    Private tableModelSummary As ModelSummaryDataTable
    
    Private tableClient_RiskProfile As Client_RiskProfileDataTable
    
    Private tableRiskProfileQuestion As RiskProfileQuestionDataTable
    
    Private tableRiskProfileQuestion_Selection As RiskProfileQuestion_SelectionDataTable
    
    Private tableaaDORDAVIOAmlaTaxPayerCalsavo As aaDORDAVIOAmlaTaxPayerCalsavoDataTable
    
    Private tableFatcaDeclarationQuestion As FatcaDeclarationQuestionDataTable
    
    Private tableClientOB_FatcaDeclaration As ClientOB_FatcaDeclarationDataTable
    
    Private tableaaDORDAVIOFundCalsavoExt As aaDORDAVIOFundCalsavoExtDataTable
    
    Private tableaaDORDAVIOAmlaControlPersonCalsavo As aaDORDAVIOAmlaControlPersonCalsavoDataTable
    
    Private tableaaDORDAVIOAmlaRelatedParties As aaDORDAVIOAmlaRelatedPartiesDataTable
    
    Private relationFundCode1 As Global.System.Data.DataRelation
    
    Private relationFK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1 As Global.System.Data.DataRelation
    
    Private relationFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1 As Global.System.Data.DataRelation
    
    Private relationFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1 As Global.System.Data.DataRelation
    
    Private relationfk_ClientOB_FatcaDeclaration_Principal As Global.System.Data.DataRelation
    
    Private relationfk_ClientOB_FatcaDeclaration_QuestionId As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("aaDORDAVIOFundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpAssignCalsavoDataTable(ds.Tables("aaDORDAVIOFundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundTypeCalsavoDataTable(ds.Tables("aaDORDAVIOFundTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundCalsavoLookUpDataTable(ds.Tables("aaDORDAVIOFundCalsavoLookUp")))
            End If
            If (Not (ds.Tables("v_LorvoVexFundPrefixCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New v_LorvoVexFundPrefixCalsavoDataTable(ds.Tables("v_LorvoVexFundPrefixCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundCalsavoList")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundCalsavoListDataTable(ds.Tables("paaDORDAVIOFundCalsavoList")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOFundCalsavoLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundGrpCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundGrpCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOFundGrpCalsavoLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyCalsavoDataTable(ds.Tables("aaDORDAVIOStrategyCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockCalsavoDataTable(ds.Tables("aaDORDAVIOStrategyStockCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable(ds.Tables("aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOFundCALSAVOAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOFundCALSAVOAllDataTable(ds.Tables("tbl_aaDORDAVIOFundCALSAVOAll")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpCalsavoDataTable(ds.Tables("aaDORDAVIOFundGrpCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOSecurityCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOSecurityCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOSecurityCalsavoLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTaxPayerCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTaxPayerCalsavoDataTable(ds.Tables("aaDORDAVIOTaxPayerCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSecurityCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSecurityCalsavoDataTable(ds.Tables("aaDORDAVIOSecurityCalsavo")))
            End If
            If (Not (ds.Tables("aaAAAAMLAsdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAMLAsdfDataTable(ds.Tables("aaAAAAMLAsdf")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOSecurityCALSAVOAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOSecurityCALSAVOAllDataTable(ds.Tables("tbl_aaDORDAVIOSecurityCALSAVOAll")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAddressCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAddressCalsavoDataTable(ds.Tables("aaDORDAVIOAddressCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable(ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaCalsavo")))
            End If
            If (Not (ds.Tables("TmpSecurityCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New TmpSecurityCalsavoDataTable(ds.Tables("TmpSecurityCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundCalsavoDataTable(ds.Tables("aaDORDAVIOFundCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaPrincipalCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaPrincipalCalsavoDataTable(ds.Tables("aaDORDAVIOAmlaPrincipalCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaggingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaggingCalsavoDataTable(ds.Tables("aaDORDAVIOAmlaTaggingCalsavo")))
            End If
            If (Not (ds.Tables("spGetFundListByPrincipalNType")) Is Nothing) Then
                MyBase.Tables.Add(New spGetFundListByPrincipalNTypeDataTable(ds.Tables("spGetFundListByPrincipalNType")))
            End If
            If (Not (ds.Tables("ModelSummary")) Is Nothing) Then
                MyBase.Tables.Add(New ModelSummaryDataTable(ds.Tables("ModelSummary")))
            End If
            If (Not (ds.Tables("Client_RiskProfile")) Is Nothing) Then
                MyBase.Tables.Add(New Client_RiskProfileDataTable(ds.Tables("Client_RiskProfile")))
            End If
            If (Not (ds.Tables("RiskProfileQuestion")) Is Nothing) Then
                MyBase.Tables.Add(New RiskProfileQuestionDataTable(ds.Tables("RiskProfileQuestion")))
            End If
            If (Not (ds.Tables("RiskProfileQuestion_Selection")) Is Nothing) Then
                MyBase.Tables.Add(New RiskProfileQuestion_SelectionDataTable(ds.Tables("RiskProfileQuestion_Selection")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaxPayerCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaxPayerCalsavoDataTable(ds.Tables("aaDORDAVIOAmlaTaxPayerCalsavo")))
            End If
            If (Not (ds.Tables("FatcaDeclarationQuestion")) Is Nothing) Then
                MyBase.Tables.Add(New FatcaDeclarationQuestionDataTable(ds.Tables("FatcaDeclarationQuestion")))
            End If
            If (Not (ds.Tables("ClientOB_FatcaDeclaration")) Is Nothing) Then
                MyBase.Tables.Add(New ClientOB_FatcaDeclarationDataTable(ds.Tables("ClientOB_FatcaDeclaration")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundCalsavoExt")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundCalsavoExtDataTable(ds.Tables("aaDORDAVIOFundCalsavoExt")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaControlPersonCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaControlPersonCalsavoDataTable(ds.Tables("aaDORDAVIOAmlaControlPersonCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaRelatedParties")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaRelatedPartiesDataTable(ds.Tables("aaDORDAVIOAmlaRelatedParties")))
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
    Public ReadOnly Property aaDORDAVIOFundGrpAssignCalsavo() As aaDORDAVIOFundGrpAssignCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFundGrpAssignCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundTypeCalsavo() As aaDORDAVIOFundTypeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFundTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundCalsavoLookUp() As aaDORDAVIOFundCalsavoLookUpDataTable
        Get
            Return Me.tableaaDORDAVIOFundCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property v_LorvoVexFundPrefixCalsavo() As v_LorvoVexFundPrefixCalsavoDataTable
        Get
            Return Me.tablev_LorvoVexFundPrefixCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundCalsavoList() As paaDORDAVIOFundCalsavoListDataTable
        Get
            Return Me.tablepaaDORDAVIOFundCalsavoList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundCalsavoLookUp() As paaDORDAVIOFundCalsavoLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOFundCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundGrpCalsavoLookUp() As paaDORDAVIOFundGrpCalsavoLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOFundGrpCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategyCalsavo() As aaDORDAVIOStrategyCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOStrategyCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategyStockCalsavo() As aaDORDAVIOStrategyStockCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOStrategyStockCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange() As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
        Get
            Return Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_aaDORDAVIOFundCALSAVOAll() As tbl_aaDORDAVIOFundCALSAVOAllDataTable
        Get
            Return Me.tabletbl_aaDORDAVIOFundCALSAVOAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundGrpCalsavo() As aaDORDAVIOFundGrpCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFundGrpCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOSecurityCalsavoLookUp() As paaDORDAVIOSecurityCalsavoLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOSecurityCalsavoLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOTaxPayerCalsavo() As aaDORDAVIOTaxPayerCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOTaxPayerCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSecurityCalsavo() As aaDORDAVIOSecurityCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSecurityCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaAAAAMLAsdf() As aaAAAAMLAsdfDataTable
        Get
            Return Me.tableaaAAAAMLAsdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_aaDORDAVIOSecurityCALSAVOAll() As tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
        Get
            Return Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAddressCalsavo() As aaDORDAVIOAddressCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAddressCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaInvestmentCriteriaCalsavo() As aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpSecurityCalsavo() As TmpSecurityCalsavoDataTable
        Get
            Return Me.tableTmpSecurityCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundCalsavo() As aaDORDAVIOFundCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFundCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaPrincipalCalsavo() As aaDORDAVIOAmlaPrincipalCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaPrincipalCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaTaggingCalsavo() As aaDORDAVIOAmlaTaggingCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaTaggingCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetFundListByPrincipalNType() As spGetFundListByPrincipalNTypeDataTable
        Get
            Return Me.tablespGetFundListByPrincipalNType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelSummary() As ModelSummaryDataTable
        Get
            Return Me.tableModelSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client_RiskProfile() As Client_RiskProfileDataTable
        Get
            Return Me.tableClient_RiskProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiskProfileQuestion() As RiskProfileQuestionDataTable
        Get
            Return Me.tableRiskProfileQuestion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiskProfileQuestion_Selection() As RiskProfileQuestion_SelectionDataTable
        Get
            Return Me.tableRiskProfileQuestion_Selection
        End Get
    End Property
    
End Class
End Namespace
