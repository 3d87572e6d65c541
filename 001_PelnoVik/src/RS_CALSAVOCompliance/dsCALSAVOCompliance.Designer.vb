Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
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
            If (Not (ds.Tables("AML_ClientStatusList")) Is Nothing) Then
                MyBase.Tables.Add(New AML_ClientStatusListDataTable(ds.Tables("AML_ClientStatusList")))
            End If
            If (Not (ds.Tables("AML_RiskyRegion")) Is Nothing) Then
                MyBase.Tables.Add(New AML_RiskyRegionDataTable(ds.Tables("AML_RiskyRegion")))
            End If
            If (Not (ds.Tables("AML_AlgoParam")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AlgoParamDataTable(ds.Tables("AML_AlgoParam")))
            End If
            If (Not (ds.Tables("AML_ProductGroupCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_ProductGroupCalsavoDataTable(ds.Tables("AML_ProductGroupCalsavo")))
            End If
            If (Not (ds.Tables("AML_Rule")) Is Nothing) Then
                MyBase.Tables.Add(New AML_RuleDataTable(ds.Tables("AML_Rule")))
            End If
            If (Not (ds.Tables("AML_BreachWork")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachWorkDataTable(ds.Tables("AML_BreachWork")))
            End If
            If (Not (ds.Tables("AML_BreachAction")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachActionDataTable(ds.Tables("AML_BreachAction")))
            End If
            If (Not (ds.Tables("AML_BreachAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachAttachmentsDataTable(ds.Tables("AML_BreachAttachments")))
            End If
            If (Not (ds.Tables("sp_AML_RunRulesDynamic")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AML_RunRulesDynamicDataTable(ds.Tables("sp_AML_RunRulesDynamic")))
            End If
            If (Not (ds.Tables("AML_TransactionCodeMapping")) Is Nothing) Then
                MyBase.Tables.Add(New AML_TransactionCodeMappingDataTable(ds.Tables("AML_TransactionCodeMapping")))
            End If
            If (Not (ds.Tables("AML_AttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AttributeCodeCalsavoDataTable(ds.Tables("AML_AttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("AML_AttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AttributeCalsavoDataTable(ds.Tables("AML_AttributeCalsavo")))
            End If
            If (Not (ds.Tables("AML_CompositeRule")) Is Nothing) Then
                MyBase.Tables.Add(New AML_CompositeRuleDataTable(ds.Tables("AML_CompositeRule")))
            End If
            If (Not (ds.Tables("AML_CompositeRuleDetail")) Is Nothing) Then
                MyBase.Tables.Add(New AML_CompositeRuleDetailDataTable(ds.Tables("AML_CompositeRuleDetail")))
            End If
            If (Not (ds.Tables("TmpAMLTOMSImport")) Is Nothing) Then
                MyBase.Tables.Add(New TmpAMLTOMSImportDataTable(ds.Tables("TmpAMLTOMSImport")))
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
        Me.tableAML_ClientStatusList = CType(MyBase.Tables("AML_ClientStatusList"),AML_ClientStatusListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_ClientStatusList) Is Nothing) Then
                Me.tableAML_ClientStatusList.InitVars
            End If
        End If
        Me.tableAML_RiskyRegion = CType(MyBase.Tables("AML_RiskyRegion"),AML_RiskyRegionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_RiskyRegion) Is Nothing) Then
                Me.tableAML_RiskyRegion.InitVars
            End If
        End If
        Me.tableAML_AlgoParam = CType(MyBase.Tables("AML_AlgoParam"),AML_AlgoParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_AlgoParam) Is Nothing) Then
                Me.tableAML_AlgoParam.InitVars
            End If
        End If
        Me.tableAML_ProductGroupCalsavo = CType(MyBase.Tables("AML_ProductGroupCalsavo"),AML_ProductGroupCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_ProductGroupCalsavo) Is Nothing) Then
                Me.tableAML_ProductGroupCalsavo.InitVars
            End If
        End If
        Me.tableAML_Rule = CType(MyBase.Tables("AML_Rule"),AML_RuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_Rule) Is Nothing) Then
                Me.tableAML_Rule.InitVars
            End If
        End If
        Me.tableAML_BreachWork = CType(MyBase.Tables("AML_BreachWork"),AML_BreachWorkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_BreachWork) Is Nothing) Then
                Me.tableAML_BreachWork.InitVars
            End If
        End If
        Me.tableAML_BreachAction = CType(MyBase.Tables("AML_BreachAction"),AML_BreachActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_BreachAction) Is Nothing) Then
                Me.tableAML_BreachAction.InitVars
            End If
        End If
        Me.tableAML_BreachAttachments = CType(MyBase.Tables("AML_BreachAttachments"),AML_BreachAttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_BreachAttachments) Is Nothing) Then
                Me.tableAML_BreachAttachments.InitVars
            End If
        End If
        Me.tablesp_AML_RunRulesDynamic = CType(MyBase.Tables("sp_AML_RunRulesDynamic"),sp_AML_RunRulesDynamicDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AML_RunRulesDynamic) Is Nothing) Then
                Me.tablesp_AML_RunRulesDynamic.InitVars
            End If
        End If
        Me.tableAML_TransactionCodeMapping = CType(MyBase.Tables("AML_TransactionCodeMapping"),AML_TransactionCodeMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_TransactionCodeMapping) Is Nothing) Then
                Me.tableAML_TransactionCodeMapping.InitVars
            End If
        End If
        Me.tableAML_AttributeCodeCalsavo = CType(MyBase.Tables("AML_AttributeCodeCalsavo"),AML_AttributeCodeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_AttributeCodeCalsavo) Is Nothing) Then
                Me.tableAML_AttributeCodeCalsavo.InitVars
            End If
        End If
        Me.tableAML_AttributeCalsavo = CType(MyBase.Tables("AML_AttributeCalsavo"),AML_AttributeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_AttributeCalsavo) Is Nothing) Then
                Me.tableAML_AttributeCalsavo.InitVars
            End If
        End If
        Me.tableAML_CompositeRule = CType(MyBase.Tables("AML_CompositeRule"),AML_CompositeRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_CompositeRule) Is Nothing) Then
                Me.tableAML_CompositeRule.InitVars
            End If
        End If
        Me.tableAML_CompositeRuleDetail = CType(MyBase.Tables("AML_CompositeRuleDetail"),AML_CompositeRuleDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAML_CompositeRuleDetail) Is Nothing) Then
                Me.tableAML_CompositeRuleDetail.InitVars
            End If
        End If
        Me.tableTmpAMLTOMSImport = CType(MyBase.Tables("TmpAMLTOMSImport"),TmpAMLTOMSImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpAMLTOMSImport) Is Nothing) Then
                Me.tableTmpAMLTOMSImport.InitVars
            End If
        End If
        Me.relationFK_AML_AlgoParam_AML_Rule = Me.Relations("FK_AML_AlgoParam_AML_Rule")
        Me.relationfk_AML_BreachAttachments_qActionId = Me.Relations("fk_AML_BreachAttachments_qActionId")
        Me.relationFK_AML_CompositeRuleDetail_AML_Rule = Me.Relations("FK_AML_CompositeRuleDetail_AML_Rule")
        Me.relationFK_AML_CompositeRuleDetail_CompositeRule = Me.Relations("FK_AML_CompositeRuleDetail_CompositeRule")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOCompliance"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOCompliance.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table_Veto = New _VetoDataTable()
        MyBase.Tables.Add(Me.table_Veto)
        Me.table_VetoFund = New _VetoFundDataTable()
        MyBase.Tables.Add(Me.table_VetoFund)
        Me.table_VetoStock = New _VetoStockDataTable()
        MyBase.Tables.Add(Me.table_VetoStock)
        Me.table_Limit_FundGrpAssignCalsavo = New _Limit_FundGrpAssignCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_FundGrpAssignCalsavo)
        Me.table_Limit_FundGrpCalsavo = New _Limit_FundGrpCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_FundGrpCalsavo)
        Me.table_Limit_StockAttribute = New _Limit_StockAttributeDataTable()
        MyBase.Tables.Add(Me.table_Limit_StockAttribute)
        Me.table_Limit_StockAttribute_StockName = New _Limit_StockAttribute_StockNameDataTable()
        MyBase.Tables.Add(Me.table_Limit_StockAttribute_StockName)
        Me.table_Limit_PriceLimitCalsavo = New _Limit_PriceLimitCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_PriceLimitCalsavo)
        Me.table_Limit_TenorLimitCalsavo = New _Limit_TenorLimitCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_TenorLimitCalsavo)
        Me.table_Limit_TransactionLimitCalsavo = New _Limit_TransactionLimitCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_TransactionLimitCalsavo)
        Me.tableaaDORDAVIOThresholdTierCalsavo = New aaDORDAVIOThresholdTierCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOThresholdTierCalsavo)
        Me.table_Limit_ApprovalLimitCalsavo = New _Limit_ApprovalLimitCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_ApprovalLimitCalsavo)
        Me.table_Limit_FundGrpLimitType = New _Limit_FundGrpLimitTypeDataTable()
        MyBase.Tables.Add(Me.table_Limit_FundGrpLimitType)
        Me.table_Limit_FundLimitType = New _Limit_FundLimitTypeDataTable()
        MyBase.Tables.Add(Me.table_Limit_FundLimitType)
        Me.table_Limit_EmailAlertListCalsavo = New _Limit_EmailAlertListCalsavoDataTable()
        MyBase.Tables.Add(Me.table_Limit_EmailAlertListCalsavo)
        Me.tableAML_ClientStatusList = New AML_ClientStatusListDataTable()
        MyBase.Tables.Add(Me.tableAML_ClientStatusList)
        Me.tableAML_RiskyRegion = New AML_RiskyRegionDataTable()
        MyBase.Tables.Add(Me.tableAML_RiskyRegion)
        Me.tableAML_AlgoParam = New AML_AlgoParamDataTable()
        MyBase.Tables.Add(Me.tableAML_AlgoParam)
        Me.tableAML_ProductGroupCalsavo = New AML_ProductGroupCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAML_ProductGroupCalsavo)
        Me.tableAML_Rule = New AML_RuleDataTable()
        MyBase.Tables.Add(Me.tableAML_Rule)
        Me.tableAML_BreachWork = New AML_BreachWorkDataTable()
        MyBase.Tables.Add(Me.tableAML_BreachWork)
        Me.tableAML_BreachAction = New AML_BreachActionDataTable()
        MyBase.Tables.Add(Me.tableAML_BreachAction)
        Me.tableAML_BreachAttachments = New AML_BreachAttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAML_BreachAttachments)
        Me.tablesp_AML_RunRulesDynamic = New sp_AML_RunRulesDynamicDataTable()
        MyBase.Tables.Add(Me.tablesp_AML_RunRulesDynamic)
        Me.tableAML_TransactionCodeMapping = New AML_TransactionCodeMappingDataTable()
        MyBase.Tables.Add(Me.tableAML_TransactionCodeMapping)
        Me.tableAML_AttributeCodeCalsavo = New AML_AttributeCodeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAML_AttributeCodeCalsavo)
        Me.tableAML_AttributeCalsavo = New AML_AttributeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAML_AttributeCalsavo)
        Me.tableAML_CompositeRule = New AML_CompositeRuleDataTable()
        MyBase.Tables.Add(Me.tableAML_CompositeRule)
        Me.tableAML_CompositeRuleDetail = New AML_CompositeRuleDetailDataTable()
        MyBase.Tables.Add(Me.tableAML_CompositeRuleDetail)
        Me.tableTmpAMLTOMSImport = New TmpAMLTOMSImportDataTable()
        MyBase.Tables.Add(Me.tableTmpAMLTOMSImport)
        Me.relationFK_AML_AlgoParam_AML_Rule = New Global.System.Data.DataRelation("FK_AML_AlgoParam_AML_Rule", New Global.System.Data.DataColumn() {Me.tableAML_Rule.qProductGroupColumn, Me.tableAML_Rule.qBreachCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAML_AlgoParam.qProductGroupColumn, Me.tableAML_AlgoParam.qBreachCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AML_AlgoParam_AML_Rule)
        Me.relationfk_AML_BreachAttachments_qActionId = New Global.System.Data.DataRelation("fk_AML_BreachAttachments_qActionId", New Global.System.Data.DataColumn() {Me.tableAML_BreachAction.qActionIDColumn}, New Global.System.Data.DataColumn() {Me.tableAML_BreachAttachments.qActionIdColumn}, false)
        Me.Relations.Add(Me.relationfk_AML_BreachAttachments_qActionId)
        Me.relationFK_AML_CompositeRuleDetail_AML_Rule = New Global.System.Data.DataRelation("FK_AML_CompositeRuleDetail_AML_Rule", New Global.System.Data.DataColumn() {Me.tableAML_Rule.qProductGroupColumn, Me.tableAML_Rule.qBreachCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAML_CompositeRuleDetail.qProductGroupColumn, Me.tableAML_CompositeRuleDetail.qBreachCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AML_CompositeRuleDetail_AML_Rule)
        Me.relationFK_AML_CompositeRuleDetail_CompositeRule = New Global.System.Data.DataRelation("FK_AML_CompositeRuleDetail_CompositeRule", New Global.System.Data.DataColumn() {Me.tableAML_CompositeRule.CompositeRuleCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAML_CompositeRuleDetail.CompositeRuleCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AML_CompositeRuleDetail_CompositeRule)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Veto() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_VetoFund() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_VetoStock() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_FundGrpAssignCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_FundGrpCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_StockAttribute() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_StockAttribute_StockName() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_PriceLimitCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_TenorLimitCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_TransactionLimitCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOThresholdTierCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_ApprovalLimitCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_FundGrpLimitType() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_FundLimitType() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Limit_EmailAlertListCalsavo() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAML_ClientStatusList() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAML_RiskyRegion() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAML_AlgoParam() As Boolean
        Return False
    End Function
    
End Class
End Namespace
