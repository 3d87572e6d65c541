Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOGeneral"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOGeneral.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaDORDAVIOEmailAddCalsavo = New aaDORDAVIOEmailAddCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOEmailAddCalsavo)
        Me.tableaaDORDAVIOGrpValidationCalsavo = New aaDORDAVIOGrpValidationCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOGrpValidationCalsavo)
        Me.tableaaDORDAVIOSendTrusteeRepCalsavo = New aaDORDAVIOSendTrusteeRepCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSendTrusteeRepCalsavo)
        Me.tableaaDORDAVIOTrusteeEmailCalsavo = New aaDORDAVIOTrusteeEmailCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOTrusteeEmailCalsavo)
        Me.tableGeneralLookUp = New GeneralLookUpDataTable()
        MyBase.Tables.Add(Me.tableGeneralLookUp)
        Me.tablepaaDORDAVIORepWizLookUp = New paaDORDAVIORepWizLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIORepWizLookUp)
        Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID)
        Me.table_ReportWizardTree = New _ReportWizardTreeDataTable()
        MyBase.Tables.Add(Me.table_ReportWizardTree)
        Me.tableaaDORDAVIORptTypeCALSAVO = New aaDORDAVIORptTypeCALSAVODataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptTypeCALSAVO)
        Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType = New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType)
        Me.tableaaDORDAVIORptWizardTemplateSave = New aaDORDAVIORptWizardTemplateSaveDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptWizardTemplateSave)
        Me.tableaaDORDAVIORptDataDependencyList = New aaDORDAVIORptDataDependencyListDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORptDataDependencyList)
        Me.tableaaDORDAVIOPriceChangeLimitCalsavo = New aaDORDAVIOPriceChangeLimitCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOPriceChangeLimitCalsavo)
        Me.table_CollateParam = New _CollateParamDataTable()
        MyBase.Tables.Add(Me.table_CollateParam)
        Me.table_CollateParamSetting = New _CollateParamSettingDataTable()
        MyBase.Tables.Add(Me.table_CollateParamSetting)
        Me.tablesp_CollateParamInsertUpdate = New sp_CollateParamInsertUpdateDataTable()
        MyBase.Tables.Add(Me.tablesp_CollateParamInsertUpdate)
        Me.tableaaDORDAVIOSqlEnqCalsavo = New aaDORDAVIOSqlEnqCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSqlEnqCalsavo)
        Me.table_RptMailList = New _RptMailListDataTable()
        MyBase.Tables.Add(Me.table_RptMailList)
        Me.table_RptWidgetUser = New _RptWidgetUserDataTable()
        MyBase.Tables.Add(Me.table_RptWidgetUser)
        Me.table_RptWidget = New _RptWidgetDataTable()
        MyBase.Tables.Add(Me.table_RptWidget)
        Me.table_Budget = New _BudgetDataTable()
        MyBase.Tables.Add(Me.table_Budget)
        Me.tableaaDORDAVIOAuditLog = New aaDORDAVIOAuditLogDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAuditLog)
        Me.tableFoDORDAVIOQuotationTrn = New FoDORDAVIOQuotationTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOQuotationTrn)
        Me.tableaaDORDAVIOMngCalsavo = New aaDORDAVIOMngCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOMngCalsavo)
        Me.tableaaDORDAVIOGeneralStaticCalsavo = New aaDORDAVIOGeneralStaticCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOGeneralStaticCalsavo)
        Me.tableaaDORDAVIOGeneralStaticHst = New aaDORDAVIOGeneralStaticHstDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOGeneralStaticHst)
        Me.tableaaDORDAVIOEnquiryCalsavo = New aaDORDAVIOEnquiryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOEnquiryCalsavo)
        Me.tableaaDORDAVIOEventLog = New aaDORDAVIOEventLogDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOEventLog)
        Me.tableaaDORDAVIOFileUploadOptionCalsavo = New aaDORDAVIOFileUploadOptionCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFileUploadOptionCalsavo)
        Me.tableaaDORDAVIOFileUploadHst = New aaDORDAVIOFileUploadHstDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFileUploadHst)
        Me.table_EmailNotification = New _EmailNotificationDataTable()
        MyBase.Tables.Add(Me.table_EmailNotification)
        Me.tableaaDORDAVIOMngExtMapCashCPPdf = New aaDORDAVIOMngExtMapCashCPPdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOMngExtMapCashCPPdf)
        Me.table_EmailNotificationAttachments = New _EmailNotificationAttachmentsDataTable()
        MyBase.Tables.Add(Me.table_EmailNotificationAttachments)
        Me.tablepConvertNoToLetter = New pConvertNoToLetterDataTable()
        MyBase.Tables.Add(Me.tablepConvertNoToLetter)
        Me.table_EmailSetting = New _EmailSettingDataTable()
        MyBase.Tables.Add(Me.table_EmailSetting)
        Me.tableaaDORDAVIORepWizCalsavo = New aaDORDAVIORepWizCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORepWizCalsavo)
        Me.tableaaDORDAVIOBlockedBackDatedLog = New aaDORDAVIOBlockedBackDatedLogDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBlockedBackDatedLog)
        Me.tablespGetCRExportDistinctValue = New spGetCRExportDistinctValueDataTable()
        MyBase.Tables.Add(Me.tablespGetCRExportDistinctValue)
        Me.relationfk_EmailNotificationAttachments_Id = New Global.System.Data.DataRelation("fk_EmailNotificationAttachments_Id", New Global.System.Data.DataColumn() {Me.table_EmailNotification.IdColumn}, New Global.System.Data.DataColumn() {Me.table_EmailNotificationAttachments.IdColumn}, false)
        Me.Relations.Add(Me.relationfk_EmailNotificationAttachments_Id)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEmailAddCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGrpValidationCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSendTrusteeRepCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOTrusteeEmailCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGeneralLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORepWizLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORepWizCALSAVOSelectUngroupReportID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_ReportWizardTree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptTypeCALSAVO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORptTypeSelectByAssociateByRptType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptWizardTemplateSave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptDataDependencyList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOPriceChangeLimitCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_CollateParam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_CollateParamSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_CollateParamInsertUpdate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSqlEnqCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptMailList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptWidgetUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptWidget() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Budget() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAuditLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOQuotationTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOMngCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGeneralStaticCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGeneralStaticHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEnquiryCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEventLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFileUploadOptionCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFileUploadHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailNotification() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOMngExtMapCashCPPdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailNotificationAttachments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepConvertNoToLetter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORepWizCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOBlockedBackDatedLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetCRExportDistinctValue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOEmailAddCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOEmailAddCalsavoRow)
        
        Private columnqEmailGrp As Global.System.Data.DataColumn
        
        Private columnEmailAdd As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOEmailAddCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEmailGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEmailGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEmailAddCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOEmailAddCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEmailAddCalsavoRowChanging As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEmailAddCalsavoRowChanged As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
