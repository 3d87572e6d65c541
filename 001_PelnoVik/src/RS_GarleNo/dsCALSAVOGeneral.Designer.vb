Option Strict Off
Option Explicit On

Namespace RS_GarleNo
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOGeneral"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Private tableaaDORDAVIOEmailAddCalsavo As aaDORDAVIOEmailAddCalsavoDataTable
    
    Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
    
    Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
    
    Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
    
    Private tableaaDORDAVIORepWizCalsavo As aaDORDAVIORepWizCalsavoDataTable
    
    Private tableGeneralLookUp As GeneralLookUpDataTable
    
    Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
    
    Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
    
    Private table_ReportWizardTree As _ReportWizardTreeDataTable
    
    Private tableaaDORDAVIORptTypeCALSAVO As aaDORDAVIORptTypeCALSAVODataTable
    
    Private tablepaaDORDAVIORptTypeSelectByAssociateByRptType As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
    
    Private tableaaDORDAVIORptWizardTemplateSave As aaDORDAVIORptWizardTemplateSaveDataTable
    
    Private tableaaDORDAVIORptDataDependencyList As aaDORDAVIORptDataDependencyListDataTable
    
    Private tableaaDORDAVIOPriceChangeLimitCalsavo As aaDORDAVIOPriceChangeLimitCalsavoDataTable
    
    Private table_CollateParam As _CollateParamDataTable
    
    Private table_CollateParamSetting As _CollateParamSettingDataTable
    
    Private tablesp_CollateParamInsertUpdate As sp_CollateParamInsertUpdateDataTable
    
    Private tableaaDORDAVIOSqlEnqCalsavo As aaDORDAVIOSqlEnqCalsavoDataTable
    
    Private table_RptMailList As _RptMailListDataTable
    
    Private table_RptWidgetUser As _RptWidgetUserDataTable
    
    Private table_RptWidget As _RptWidgetDataTable
    
    Private table_Budget As _BudgetDataTable
    
    Private tableaaDORDAVIOAuditLog As aaDORDAVIOAuditLogDataTable
    
    Private tableFoDORDAVIOQuotationTrn As FoDORDAVIOQuotationTrnDataTable
    
    Private tableaaDORDAVIOMngCalsavo As aaDORDAVIOMngCalsavoDataTable
    
    Private tableaaDORDAVIOGeneralStaticCalsavo As aaDORDAVIOGeneralStaticCalsavoDataTable
    
    Private tableaaDORDAVIOGeneralStaticHst As aaDORDAVIOGeneralStaticHstDataTable
    
    Private tableaaDORDAVIOEnquiryCalsavo As aaDORDAVIOEnquiryCalsavoDataTable
    
    Private tableaaDORDAVIOEventLog As aaDORDAVIOEventLogDataTable
    
    Private tableaaDORDAVIOFileUploadOptionCalsavo As aaDORDAVIOFileUploadOptionCalsavoDataTable
    
    Private tableaaDORDAVIOFileUploadHst As aaDORDAVIOFileUploadHstDataTable
    
    Private table_EmailNotification As _EmailNotificationDataTable
    
    Private table_EmailSetting As _EmailSettingDataTable
    
    Private tableaaDORDAVIOMngExtMapCashCPPdf As aaDORDAVIOMngExtMapCashCPPdfDataTable
    
    Private table_EmailNotificationAttachments As _EmailNotificationAttachmentsDataTable
    
    Private tablepConvertNoToLetter As pConvertNoToLetterDataTable
    
    Private relationfk_EmailNotificationAttachments_Id As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("aaDORDAVIOEmailAddCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOEmailAddCalsavoDataTable(ds.Tables("aaDORDAVIOEmailAddCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOGrpValidationCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOGrpValidationCalsavoDataTable(ds.Tables("aaDORDAVIOGrpValidationCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSendTrusteeRepCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSendTrusteeRepCalsavoDataTable(ds.Tables("aaDORDAVIOSendTrusteeRepCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTrusteeEmailCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTrusteeEmailCalsavoDataTable(ds.Tables("aaDORDAVIOTrusteeEmailCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIORepWizCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORepWizCalsavoDataTable(ds.Tables("aaDORDAVIORepWizCalsavo")))
            End If
            If (Not (ds.Tables("GeneralLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralLookUpDataTable(ds.Tables("GeneralLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIORepWizLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORepWizLookUpDataTable(ds.Tables("paaDORDAVIORepWizLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIORepWizCALSAVOSelectUngroupReportID")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable(ds.Tables("paaDORDAVIORepWizCALSAVOSelectUngroupReportID")))
            End If
            If (Not (ds.Tables("_ReportWizardTree")) Is Nothing) Then
                MyBase.Tables.Add(New _ReportWizardTreeDataTable(ds.Tables("_ReportWizardTree")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptTypeCALSAVO")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptTypeCALSAVODataTable(ds.Tables("aaDORDAVIORptTypeCALSAVO")))
            End If
            If (Not (ds.Tables("paaDORDAVIORptTypeSelectByAssociateByRptType")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable(ds.Tables("paaDORDAVIORptTypeSelectByAssociateByRptType")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptWizardTemplateSave")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptWizardTemplateSaveDataTable(ds.Tables("aaDORDAVIORptWizardTemplateSave")))
            End If
            If (Not (ds.Tables("aaDORDAVIORptDataDependencyList")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORptDataDependencyListDataTable(ds.Tables("aaDORDAVIORptDataDependencyList")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPriceChangeLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPriceChangeLimitCalsavoDataTable(ds.Tables("aaDORDAVIOPriceChangeLimitCalsavo")))
            End If
            If (Not (ds.Tables("_CollateParam")) Is Nothing) Then
                MyBase.Tables.Add(New _CollateParamDataTable(ds.Tables("_CollateParam")))
            End If
            If (Not (ds.Tables("_CollateParamSetting")) Is Nothing) Then
                MyBase.Tables.Add(New _CollateParamSettingDataTable(ds.Tables("_CollateParamSetting")))
            End If
            If (Not (ds.Tables("sp_CollateParamInsertUpdate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CollateParamInsertUpdateDataTable(ds.Tables("sp_CollateParamInsertUpdate")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSqlEnqCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSqlEnqCalsavoDataTable(ds.Tables("aaDORDAVIOSqlEnqCalsavo")))
            End If
            If (Not (ds.Tables("_RptMailList")) Is Nothing) Then
                MyBase.Tables.Add(New _RptMailListDataTable(ds.Tables("_RptMailList")))
            End If
            If (Not (ds.Tables("_RptWidgetUser")) Is Nothing) Then
                MyBase.Tables.Add(New _RptWidgetUserDataTable(ds.Tables("_RptWidgetUser")))
            End If
            If (Not (ds.Tables("_RptWidget")) Is Nothing) Then
                MyBase.Tables.Add(New _RptWidgetDataTable(ds.Tables("_RptWidget")))
            End If
            If (Not (ds.Tables("_Budget")) Is Nothing) Then
                MyBase.Tables.Add(New _BudgetDataTable(ds.Tables("_Budget")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAuditLog")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAuditLogDataTable(ds.Tables("aaDORDAVIOAuditLog")))
            End If
            If (Not (ds.Tables("FoDORDAVIOQuotationTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOQuotationTrnDataTable(ds.Tables("FoDORDAVIOQuotationTrn")))
            End If
            If (Not (ds.Tables("aaDORDAVIOMngCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOMngCalsavoDataTable(ds.Tables("aaDORDAVIOMngCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOGeneralStaticCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOGeneralStaticCalsavoDataTable(ds.Tables("aaDORDAVIOGeneralStaticCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOGeneralStaticHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOGeneralStaticHstDataTable(ds.Tables("aaDORDAVIOGeneralStaticHst")))
            End If
            If (Not (ds.Tables("aaDORDAVIOEnquiryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOEnquiryCalsavoDataTable(ds.Tables("aaDORDAVIOEnquiryCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOEventLog")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOEventLogDataTable(ds.Tables("aaDORDAVIOEventLog")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFileUploadOptionCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFileUploadOptionCalsavoDataTable(ds.Tables("aaDORDAVIOFileUploadOptionCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFileUploadHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFileUploadHstDataTable(ds.Tables("aaDORDAVIOFileUploadHst")))
            End If
            If (Not (ds.Tables("_EmailNotification")) Is Nothing) Then
                MyBase.Tables.Add(New _EmailNotificationDataTable(ds.Tables("_EmailNotification")))
            End If
            If (Not (ds.Tables("_EmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New _EmailSettingDataTable(ds.Tables("_EmailSetting")))
            End If
            If (Not (ds.Tables("aaDORDAVIOMngExtMapCashCPPdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOMngExtMapCashCPPdfDataTable(ds.Tables("aaDORDAVIOMngExtMapCashCPPdf")))
            End If
            If (Not (ds.Tables("_EmailNotificationAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New _EmailNotificationAttachmentsDataTable(ds.Tables("_EmailNotificationAttachments")))
            End If
            If (Not (ds.Tables("pConvertNoToLetter")) Is Nothing) Then
                MyBase.Tables.Add(New pConvertNoToLetterDataTable(ds.Tables("pConvertNoToLetter")))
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
    Public ReadOnly Property aaDORDAVIOEmailAddCalsavo() As aaDORDAVIOEmailAddCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOEmailAddCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOGrpValidationCalsavo() As aaDORDAVIOGrpValidationCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOGrpValidationCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSendTrusteeRepCalsavo() As aaDORDAVIOSendTrusteeRepCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSendTrusteeRepCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOTrusteeEmailCalsavo() As aaDORDAVIOTrusteeEmailCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOTrusteeEmailCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORepWizCalsavo() As aaDORDAVIORepWizCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIORepWizCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GeneralLookUp() As GeneralLookUpDataTable
        Get
            Return Me.tableGeneralLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIORepWizLookUp() As paaDORDAVIORepWizLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIORepWizLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIORepWizCALSAVOSelectUngroupReportID() As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
        Get
            Return Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _ReportWizardTree() As _ReportWizardTreeDataTable
        Get
            Return Me.table_ReportWizardTree
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptTypeCALSAVO() As aaDORDAVIORptTypeCALSAVODataTable
        Get
            Return Me.tableaaDORDAVIORptTypeCALSAVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIORptTypeSelectByAssociateByRptType() As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        Get
            Return Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptWizardTemplateSave() As aaDORDAVIORptWizardTemplateSaveDataTable
        Get
            Return Me.tableaaDORDAVIORptWizardTemplateSave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORptDataDependencyList() As aaDORDAVIORptDataDependencyListDataTable
        Get
            Return Me.tableaaDORDAVIORptDataDependencyList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOPriceChangeLimitCalsavo() As aaDORDAVIOPriceChangeLimitCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOPriceChangeLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _CollateParam() As _CollateParamDataTable
        Get
            Return Me.table_CollateParam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _CollateParamSetting() As _CollateParamSettingDataTable
        Get
            Return Me.table_CollateParamSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_CollateParamInsertUpdate() As sp_CollateParamInsertUpdateDataTable
        Get
            Return Me.tablesp_CollateParamInsertUpdate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSqlEnqCalsavo() As aaDORDAVIOSqlEnqCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOSqlEnqCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _RptMailList() As _RptMailListDataTable
        Get
            Return Me.table_RptMailList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _RptWidgetUser() As _RptWidgetUserDataTable
        Get
            Return Me.table_RptWidgetUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _RptWidget() As _RptWidgetDataTable
        Get
            Return Me.table_RptWidget
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Budget() As _BudgetDataTable
        Get
            Return Me.table_Budget
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAuditLog() As aaDORDAVIOAuditLogDataTable
        Get
            Return Me.tableaaDORDAVIOAuditLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOQuotationTrn() As FoDORDAVIOQuotationTrnDataTable
        Get
            Return Me.tableFoDORDAVIOQuotationTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOMngCalsavo() As aaDORDAVIOMngCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOMngCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOGeneralStaticCalsavo() As aaDORDAVIOGeneralStaticCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOGeneralStaticCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOGeneralStaticHst() As aaDORDAVIOGeneralStaticHstDataTable
        Get
            Return Me.tableaaDORDAVIOGeneralStaticHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOEnquiryCalsavo() As aaDORDAVIOEnquiryCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOEnquiryCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOEventLog() As aaDORDAVIOEventLogDataTable
        Get
            Return Me.tableaaDORDAVIOEventLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFileUploadOptionCalsavo() As aaDORDAVIOFileUploadOptionCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFileUploadOptionCalsavo
        End Get
    End Property
    
End Class
End Namespace
