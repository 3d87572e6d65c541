' Holds a fixed set of typed DataTables and one DataRelation in a single DataSet, and hands each
' table out through a read-only property that returns its private field. The parameterless
' constructor builds the schema in place. The serialization constructor rebuilds it from a
' SerializationInfo: it returns early for binary streams and otherwise reads an embedded XML
' schema string. On the XML-schema route the schema is parsed into a temporary DataSet, known
' table names are rewrapped in their typed classes, and the rest is merged in. Each construction
' path attaches one SchemaChanged handler to the Tables and Relations collections after its own
' setup steps.
Namespace RS_CALSAVORateRef
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOGeneral"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' These private fields cache the typed tables, so the properties below can return them without
    ''' a name lookup in Tables. By the language rules a field is Nothing until something assigns
    ''' it, and a property whose field was never assigned returns Nothing.
    ''' </summary>
    Private tableaaDORDAVIOEmailAddCalsavo As aaDORDAVIOEmailAddCalsavoDataTable
    
    Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
    
    Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
    
    Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
    
    Private tableGeneralLookUp As GeneralLookUpDataTable
    
    Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
    
    Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
    
    ''' <summary>
    ''' The serialization constructor matches tables by the name string the serialized schema
    ''' carries, underscore included, as in "_ReportWizardTree". Field and property names play no
    ''' part in that match.
    ''' </summary>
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
    
    Private tableaaDORDAVIOMngExtMapCashCPPdf As aaDORDAVIOMngExtMapCashCPPdfDataTable
    
    Private table_EmailNotificationAttachments As _EmailNotificationAttachmentsDataTable
    
    Private tablepConvertNoToLetter As pConvertNoToLetterDataTable
    
    Private table_EmailSetting As _EmailSettingDataTable
    
    Private tableaaDORDAVIORepWizCalsavo As aaDORDAVIORepWizCalsavoDataTable
    
    Private tableaaDORDAVIOBlockedBackDatedLog As aaDORDAVIOBlockedBackDatedLogDataTable
    
    ''' <summary>
    ''' This is the last table field. The serialization constructor checks table names in the same
    ''' order as these fields. A table added here would need its own name check there, or
    ''' deserialization would bring it in only as a plain DataTable through Merge.
    ''' </summary>
    Private tablespGetCRExportDistinctValue As spGetCRExportDistinctValueDataTable
    
    ''' <summary>
    ''' This is the only relation field. The deserializing constructor brings relations into this
    ''' instance through Merge rather than by name, unlike the tables.
    ''' </summary>
    Private relationfk_EmailNotificationAttachments_Id As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts as IncludeSchema, under which serialized output embeds the full XML schema. The
    ''' deserializing constructor picks its branch from the mode read back by
    ''' DetermineSchemaSerializationMode, not from this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new instance by running InitClass between BeginInit and EndInit, then subscribing
    ''' to schema changes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit mark this span as initialization under the ISupportInitialize
        ' contract that DataSet implements. InitClass runs inside that span.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has run. Tables and relations added during
        ' initialization therefore do not raise SchemaChanged, while later changes made by callers
        ' do.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' This is the deserializing constructor. The base call passes False, so the base DataSet does
    ''' not build a schema from the stream itself and leaves that to the branches below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary-format streams take the early exit. Only InitVars(False) and the two handler
        ' subscriptions run, and none of the XML schema, Merge or GetSerializationData steps below
        ' execute.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Read before the mode check because both remaining branches parse this same string. If
        ' the stream has no XmlSchema entry, SerializationInfo.GetValue throws before any table is
        ' added.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the string is first parsed into a plain, temporary DataSet. That lets
        ' each known table be rewrapped in its typed class before it joins this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each check is a name lookup in the parsed schema. When a name is absent its table is
            ' simply not added, so a schema carrying only some of these tables still loads. For
            ' example, a schema holding only _Budget and _RptWidget gets exactly those two typed
            ' tables added here.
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
            If (Not (ds.Tables("GeneralLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralLookUpDataTable(ds.Tables("GeneralLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIORepWizLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORepWizLookUpDataTable(ds.Tables("paaDORDAVIORepWizLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIORepWizCALSAVOSelectUngroupReportID")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable(ds.Tables("paaDORDAVIORepWizCALSAVOSelectUngroupReportID")))
            End If
            ' Worked case: a parsed table named _ReportWizardTree passes this check. It is handed
            ' to the _ReportWizardTreeDataTable constructor, and the resulting typed table is
            ' added to Tables instead of a plain DataTable.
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
            If (Not (ds.Tables("aaDORDAVIOMngExtMapCashCPPdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOMngExtMapCashCPPdfDataTable(ds.Tables("aaDORDAVIOMngExtMapCashCPPdf")))
            End If
            If (Not (ds.Tables("_EmailNotificationAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New _EmailNotificationAttachmentsDataTable(ds.Tables("_EmailNotificationAttachments")))
            End If
            If (Not (ds.Tables("pConvertNoToLetter")) Is Nothing) Then
                MyBase.Tables.Add(New pConvertNoToLetterDataTable(ds.Tables("pConvertNoToLetter")))
            End If
            If (Not (ds.Tables("_EmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New _EmailSettingDataTable(ds.Tables("_EmailSetting")))
            End If
            If (Not (ds.Tables("aaDORDAVIORepWizCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORepWizCalsavoDataTable(ds.Tables("aaDORDAVIORepWizCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBlockedBackDatedLog")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBlockedBackDatedLogDataTable(ds.Tables("aaDORDAVIOBlockedBackDatedLog")))
            End If
            ' This is the last name check. A schema table whose name matches none of these checks
            ' is not added here. It still arrives through Merge below as a plain DataTable,
            ' because MissingSchemaAction.Add creates tables missing from the target.
            If (Not (ds.Tables("spGetCRExportDistinctValue")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCRExportDistinctValueDataTable(ds.Tables("spGetCRExportDistinctValue")))
            End If
            ' Dataset-level settings are copied from the parsed schema before Merge. This instance
            ' then carries the same name, prefix, namespace, locale and case sensitivity as the
            ' serialized one. Locale and case sensitivity affect how string values compare and
            ' sort.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copying EnforceConstraints means constraints are checked or not as they were when
            ' the stream was written, and that setting is already in force when
            ' GetSerializationData loads rows later.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the remaining
            ' schema from the temporary DataSet onto the typed tables already added by name. That
            ' remaining schema includes relations, constraints and any tables not rewrapped above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge, so it sees the merged schema. The binary branch calls
            ' InitVars(False) instead.
            Me.InitVars
        Else
            ' Any mode other than IncludeSchema reads the schema string straight into this
            ' instance. This skips the temporary DataSet and the name-by-name typed wrapping.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after either schema branch has finished, because the values need
        ' their tables and columns to exist. This call has to stay below both branches.
        Me.GetSerializationData(info, context)
        ' Subscribed last, so none of the table additions, Merge or data load above raise
        ' SchemaChanged. The binary branch makes its own subscription before returning, so every
        ' path ends with exactly one handler on each collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable(False) keeps this table out of property grids.
    ''' DesignerSerializationVisibility.Content makes designers serialize the table's contents
    ''' rather than assign the property, which suits a property with no setter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOEmailAddCalsavo() As aaDORDAVIOEmailAddCalsavoDataTable
        Get
            ' Returns the field with no lookup and no null check, so a caller gets Nothing
            ' whenever the field was never assigned.
            Return Me.tableaaDORDAVIOEmailAddCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOGrpValidationCalsavo() As aaDORDAVIOGrpValidationCalsavoDataTable
        Get
            ' The property has no setter. Callers can add, edit or clear rows in the returned
            ' table but cannot replace the table object through it.
            Return Me.tableaaDORDAVIOGrpValidationCalsavo
        End Get
    End Property
    
    ''' <summary>
    ''' DebuggerNonUserCode lets the debugger step over this getter. Stepping into a call such as
    ''' this goes straight on to the caller's next statement.
    ''' </summary>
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
            ' The property name keeps the leading underscore exactly as the table name does. Code
            ' that looks this table up in Tables must use the same underscore-prefixed string, as
            ' the deserializing constructor does.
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
            ' Every call returns the same object for as long as the field is unchanged, so callers
            ' may keep the reference. A kept reference goes on pointing at the old table if the
            ' field is later reassigned.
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
            ' The field is typed as _BudgetDataTable, so only a typed table can be held here. A
            ' plain DataTable named _Budget, such as one that arrived only through Merge, could
            ' not be assigned to it.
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
            ' All the getters here share one shape: designer and debugger attributes, then a
            ' single Return of the matching field. A new table property would follow the same
            ' shape and return its own field.
            Return Me.tableaaDORDAVIOEventLog
        End Get
    End Property
    
End Class
End Namespace
