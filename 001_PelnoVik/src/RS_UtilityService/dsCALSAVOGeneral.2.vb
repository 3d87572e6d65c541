' Builds a typed DataSet that holds a fixed set of named tables and one parent-child relation, and
' describes itself to XML schema consumers. InitClass creates each strongly typed table, adds it
' to the base Tables collection, and then links the email notification table to its attachments
' table by their Id columns. The ShouldSerialize functions keep designer serialization from
' writing out the table properties, so the tables travel with the embedded schema instead.
' SchemaChanged reruns InitVars whenever a table is removed. GetTypedDataSetSchema registers the
' dataset schema in a shared XmlSchemaSet only once. The nested table class pairs cached column
' accessors with constructors for fresh, copied and deserialized instances.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System

Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    ''' <summary>
    ''' Sets the dataset-level properties and then fills Tables and Relations in a fixed order. Each
    ''' table field is assigned before its table is added, so the typed fields and Tables hold the
    ''' same instances. The relation at the end depends on both email tables already being in this
    ''' DataSet, and must stay after them. Creating a DataRelation between columns of tables outside
    ''' this DataSet makes Relations.Add throw.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOGeneral"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOGeneral.xsd"
        ' With EnforceConstraints on, row changes are checked against each table's unique and
        ' foreign-key constraints as they happen. Any violation throws at that point instead of
        ' being allowed to pass silently.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the binary or XML serialized form carry the full schema alongside
        ' the data. The receiving side can then rebuild every table and column from that schema.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The order of these Add calls fixes each table's index in Tables and the order in which
        ' tables appear in the generated schema. Reordering them changes both.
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
        ' The final argument false means the relation creates no UniqueConstraint on the parent Id
        ' and no ForeignKeyConstraint on the child Id. Attachment rows whose Id has no matching
        ' notification row are therefore accepted, and duplicate notification Ids do not fail.
        ' GetChildRows and GetParentRow still navigate by equal Id values. For example, a
        ' notification with Id 7 returns every attachment row whose Id is 7.
        Me.relationfk_EmailNotificationAttachments_Id = New System.Data.DataRelation("fk_EmailNotificationAttachments_Id", New System.Data.DataColumn() {Me.table_EmailNotification.IdColumn}, New System.Data.DataColumn() {Me.table_EmailNotificationAttachments.IdColumn}, false)
        ' The relation must be added after both tables are in Tables. Adding it earlier throws,
        ' because its columns would not yet belong to this DataSet.
        Me.Relations.Add(Me.relationfk_EmailNotificationAttachments_Id)
    End Sub
    
    ''' <summary>
    ''' By the component-model naming convention, a ShouldSerializeX method that returns false tells
    ''' designer serialization not to persist property X. Every function in this run returns false,
    ''' so none of the table properties is written into designer code. Table contents reach other
    ''' processes only through the dataset's own schema and data serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEmailAddCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGrpValidationCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSendTrusteeRepCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOTrusteeEmailCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGeneralLookUp() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORepWizLookUp() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORepWizCALSAVOSelectUngroupReportID() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Like the others, this returns false unconditionally. Changing any one of these to true would
    ''' make the designer try to persist that table property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_ReportWizardTree() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptTypeCALSAVO() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIORptTypeSelectByAssociateByRptType() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptWizardTemplateSave() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORptDataDependencyList() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOPriceChangeLimitCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_CollateParam() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_CollateParamSetting() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_CollateParamInsertUpdate() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSqlEnqCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptMailList() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptWidgetUser() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RptWidget() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Budget() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAuditLog() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOQuotationTrn() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOMngCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGeneralStaticCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOGeneralStaticHst() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEnquiryCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOEventLog() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFileUploadOptionCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFileUploadHst() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailNotification() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOMngExtMapCashCPPdf() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailNotificationAttachments() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepConvertNoToLetter() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_EmailSetting() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORepWizCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOBlockedBackDatedLog() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This is the last of the per-table functions. Each table added in InitClass has a matching
    ''' function here, and a new table needs its own function to stay out of designer serialization
    ''' too.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetCRExportDistinctValue() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles collection-change notifications for the dataset's schema. Only removals trigger
    ''' work, so Add and Refresh actions pass through untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' After a table or relation is removed, InitVars is rerun. Whatever it derives from the
        ' current tables is then rebuilt instead of still pointing at the removed object.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a complex type whose content is a single xs:any element restricted to this dataset's
    ''' namespace. As a side effect, it makes sure the dataset's own schema is present in xs. A new
    ''' dataset is constructed on every call just to read its namespace and schema, so each call
    ''' pays the full InitClass cost.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The any wildcard lets the whole dataset document appear as the content without the
        ' complex type spelling out each table.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable yields the schema generated from the tables and relations set up
        ' in InitClass. Its TargetNamespace is the dataset Namespace set there.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs has no schema for this namespace, the comparison is skipped entirely and the
        ' schema is added below. If schemas for the namespace already exist, each one is
        ' serialized and compared byte by byte against the dataset schema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is written once into s1. Only s2 is rewritten for each
                ' candidate schema.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps bytes left over from a longer previous
                    ' candidate out of the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal lengths are required before any byte is read, so schemas that differ
                    ' in size are rejected without a scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream in step and stops at the end of s1 or at
                        ' the first unequal pair. Because of the length check above, s2 cannot run
                        ' out before s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 has been read through to its end, the existing schema is taken
                        ' as the same one. The function returns at once without adding, so
                        ' repeated calls do not register a duplicate schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return, so both memory streams are
                ' closed on every path out of the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no existing schema matched byte for byte. In
        ' the second case, xs ends up holding more than one schema for the same target namespace.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOEmailAddCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEmailAddCalsavoRow)
        
        ''' <summary>
        ''' Builds an empty standalone table. The name is set first, and InitClass runs between
        ''' BeginInit and EndInit. Any column and constraint setup done there is therefore finished
        ''' together when EndInit runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOEmailAddCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but no columns and no rows. table
        ''' must belong to a DataSet, because table.DataSet is dereferenced for each comparison.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from that DataSet's
        ''' values, so settings that match the DataSet stay inherited rather than fixed on this
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table set to "fr-FR"
            ' inside a dataset set to "en-US" gets "fr-FR" copied, while a table that is also
            ' "en-US" keeps inheriting.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's values
            ' are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is restored. The base constructor rebuilds columns and rows
        ''' from info. InitVars then runs so the cached column fields refer to the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return cached fields instead of looking columns up by name on each
        ''' call. Their values are whatever InitVars or InitClass last assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEmailGrpColumn() As DataColumn
            Get
                Return Me.columnqEmailGrp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailAddColumn() As DataColumn
            Get
                Return Me.columnEmailAdd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Count is a shortcut for Rows.Count, which includes rows marked Deleted but not yet
        ''' accepted. Browsable(false) hides it from property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so callers can write table(i) to get a typed row directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEmailAddCalsavoRow
            Get
                ' An index outside 0 to Count - 1 throws from Rows(index). A row that is not an
                ' aaDORDAVIOEmailAddCalsavoRow makes the cast fail.
                Return CType(Me.Rows(index),aaDORDAVIOEmailAddCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events carry the table-specific handler type, so subscribers receive
        ''' aaDORDAVIOEmailAddCalsavoRow instances rather than plain DataRow objects. They follow
        ''' DataTable's own RowChanging and RowChanged pair, with Changing before the change and
        ''' Changed after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEmailAddCalsavoRowChanging As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEmailAddCalsavoRowChanged As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
