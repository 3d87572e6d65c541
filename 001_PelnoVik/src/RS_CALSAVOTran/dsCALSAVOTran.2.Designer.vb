Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaTaxPayerCalsavo() As aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaTaxPayerCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FatcaDeclarationQuestion() As FatcaDeclarationQuestionDataTable
        Get
            Return Me.tableFatcaDeclarationQuestion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientOB_FatcaDeclaration() As ClientOB_FatcaDeclarationDataTable
        Get
            Return Me.tableClientOB_FatcaDeclaration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundCalsavoExt() As aaDORDAVIOFundCalsavoExtDataTable
        Get
            Return Me.tableaaDORDAVIOFundCalsavoExt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaControlPersonCalsavo() As aaDORDAVIOAmlaControlPersonCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaControlPersonCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaRelatedParties() As aaDORDAVIOAmlaRelatedPartiesDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaRelatedParties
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
        Dim cln As dsCALSAVOTran = CType(MyBase.Clone,dsCALSAVOTran)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableaaDORDAVIOFundGrpAssignCalsavo = CType(MyBase.Tables("aaDORDAVIOFundGrpAssignCalsavo"),aaDORDAVIOFundGrpAssignCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundGrpAssignCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFundGrpAssignCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOFundTypeCalsavo"),aaDORDAVIOFundTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundTypeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFundTypeCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundCalsavoLookUp = CType(MyBase.Tables("aaDORDAVIOFundCalsavoLookUp"),aaDORDAVIOFundCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundCalsavoLookUp) Is Nothing) Then
                Me.tableaaDORDAVIOFundCalsavoLookUp.InitVars
            End If
        End If
        Me.tablev_LorvoVexFundPrefixCalsavo = CType(MyBase.Tables("v_LorvoVexFundPrefixCalsavo"),v_LorvoVexFundPrefixCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_LorvoVexFundPrefixCalsavo) Is Nothing) Then
                Me.tablev_LorvoVexFundPrefixCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundCalsavoList = CType(MyBase.Tables("paaDORDAVIOFundCalsavoList"),paaDORDAVIOFundCalsavoListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundCalsavoList) Is Nothing) Then
                Me.tablepaaDORDAVIOFundCalsavoList.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOFundCalsavoLookUp"),paaDORDAVIOFundCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOFundCalsavoLookUp.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundGrpCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOFundGrpCalsavoLookUp"),paaDORDAVIOFundGrpCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundGrpCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOFundGrpCalsavoLookUp.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategyCalsavo = CType(MyBase.Tables("aaDORDAVIOStrategyCalsavo"),aaDORDAVIOStrategyCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategyCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOStrategyCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategyStockCalsavo = CType(MyBase.Tables("aaDORDAVIOStrategyStockCalsavo"),aaDORDAVIOStrategyStockCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategyStockCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOStrategyStockCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange = CType(MyBase.Tables("aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange"),aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange) Is Nothing) Then
                Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.InitVars
            End If
        End If
        Me.tabletbl_aaDORDAVIOFundCALSAVOAll = CType(MyBase.Tables("tbl_aaDORDAVIOFundCALSAVOAll"),tbl_aaDORDAVIOFundCALSAVOAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaDORDAVIOFundCALSAVOAll) Is Nothing) Then
                Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundGrpCalsavo = CType(MyBase.Tables("aaDORDAVIOFundGrpCalsavo"),aaDORDAVIOFundGrpCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundGrpCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFundGrpCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOSecurityCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOSecurityCalsavoLookUp"),paaDORDAVIOSecurityCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOSecurityCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOSecurityCalsavoLookUp.InitVars
            End If
        End If
        Me.tableaaDORDAVIOTaxPayerCalsavo = CType(MyBase.Tables("aaDORDAVIOTaxPayerCalsavo"),aaDORDAVIOTaxPayerCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOTaxPayerCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOTaxPayerCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSecurityCalsavo = CType(MyBase.Tables("aaDORDAVIOSecurityCalsavo"),aaDORDAVIOSecurityCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSecurityCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOSecurityCalsavo.InitVars
            End If
        End If
        Me.tableaaAAAAMLAsdf = CType(MyBase.Tables("aaAAAAMLAsdf"),aaAAAAMLAsdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAMLAsdf) Is Nothing) Then
                Me.tableaaAAAAMLAsdf.InitVars
            End If
        End If
        Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll = CType(MyBase.Tables("tbl_aaDORDAVIOSecurityCALSAVOAll"),tbl_aaDORDAVIOSecurityCALSAVOAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll) Is Nothing) Then
                Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAddressCalsavo = CType(MyBase.Tables("aaDORDAVIOAddressCalsavo"),aaDORDAVIOAddressCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAddressCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAddressCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo = CType(MyBase.Tables("aaDORDAVIOAmlaInvestmentCriteriaCalsavo"),aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.InitVars
            End If
        End If
        Me.tableTmpSecurityCalsavo = CType(MyBase.Tables("TmpSecurityCalsavo"),TmpSecurityCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpSecurityCalsavo) Is Nothing) Then
                Me.tableTmpSecurityCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundCalsavo = CType(MyBase.Tables("aaDORDAVIOFundCalsavo"),aaDORDAVIOFundCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFundCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaPrincipalCalsavo = CType(MyBase.Tables("aaDORDAVIOAmlaPrincipalCalsavo"),aaDORDAVIOAmlaPrincipalCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaPrincipalCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaPrincipalCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaTaggingCalsavo = CType(MyBase.Tables("aaDORDAVIOAmlaTaggingCalsavo"),aaDORDAVIOAmlaTaggingCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaTaggingCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaTaggingCalsavo.InitVars
            End If
        End If
        Me.tablespGetFundListByPrincipalNType = CType(MyBase.Tables("spGetFundListByPrincipalNType"),spGetFundListByPrincipalNTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetFundListByPrincipalNType) Is Nothing) Then
                Me.tablespGetFundListByPrincipalNType.InitVars
            End If
        End If
        Me.tableModelSummary = CType(MyBase.Tables("ModelSummary"),ModelSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelSummary) Is Nothing) Then
                Me.tableModelSummary.InitVars
            End If
        End If
        Me.tableClient_RiskProfile = CType(MyBase.Tables("Client_RiskProfile"),Client_RiskProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient_RiskProfile) Is Nothing) Then
                Me.tableClient_RiskProfile.InitVars
            End If
        End If
        Me.tableRiskProfileQuestion = CType(MyBase.Tables("RiskProfileQuestion"),RiskProfileQuestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiskProfileQuestion) Is Nothing) Then
                Me.tableRiskProfileQuestion.InitVars
            End If
        End If
        Me.tableRiskProfileQuestion_Selection = CType(MyBase.Tables("RiskProfileQuestion_Selection"),RiskProfileQuestion_SelectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiskProfileQuestion_Selection) Is Nothing) Then
                Me.tableRiskProfileQuestion_Selection.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaTaxPayerCalsavo = CType(MyBase.Tables("aaDORDAVIOAmlaTaxPayerCalsavo"),aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaTaxPayerCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.InitVars
            End If
        End If
        Me.tableFatcaDeclarationQuestion = CType(MyBase.Tables("FatcaDeclarationQuestion"),FatcaDeclarationQuestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatcaDeclarationQuestion) Is Nothing) Then
                Me.tableFatcaDeclarationQuestion.InitVars
            End If
        End If
        Me.tableClientOB_FatcaDeclaration = CType(MyBase.Tables("ClientOB_FatcaDeclaration"),ClientOB_FatcaDeclarationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientOB_FatcaDeclaration) Is Nothing) Then
                Me.tableClientOB_FatcaDeclaration.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundCalsavoExt = CType(MyBase.Tables("aaDORDAVIOFundCalsavoExt"),aaDORDAVIOFundCalsavoExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundCalsavoExt) Is Nothing) Then
                Me.tableaaDORDAVIOFundCalsavoExt.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaControlPersonCalsavo = CType(MyBase.Tables("aaDORDAVIOAmlaControlPersonCalsavo"),aaDORDAVIOAmlaControlPersonCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaControlPersonCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaControlPersonCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaRelatedParties = CType(MyBase.Tables("aaDORDAVIOAmlaRelatedParties"),aaDORDAVIOAmlaRelatedPartiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaRelatedParties) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaRelatedParties.InitVars
            End If
        End If
        Me.relationFundCode1 = Me.Relations("FundCode1")
        Me.relationFK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1 = Me.Relations("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1")
        Me.relationFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1 = Me.Relations("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1")
        Me.relationFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1 = Me.Relations("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1")
        Me.relationfk_ClientOB_FatcaDeclaration_Principal = Me.Relations("fk_ClientOB_FatcaDeclaration_Principal")
        Me.relationfk_ClientOB_FatcaDeclaration_QuestionId = Me.Relations("fk_ClientOB_FatcaDeclaration_QuestionId")
    End Sub
    
End Class
End Namespace
