' Declares part of a strongly typed DataSet and the first of its nested table classes. InitClass
' sets the set's name, XML namespace and constraint checking, creates each typed table, adds it to
' the base Tables collection, and then links the email notification and attachment tables through
' a relation on their Id columns. Every ShouldSerialize method returns false, so component
' serializers do not persist the table properties one by one. SchemaChanged calls InitVars again
' when an item is removed from a collection. GetTypedDataSetSchema gives XML serialization a
' schema type and adds the set's own schema to the caller's schema set unless a byte-identical
' copy is already there. The nested table class holds four column references, typed row access by
' index, and two row change events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Data
Imports System.Collections.Generic

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        ''' <summary>
        ''' Builds the set's fixed structure. The order matters: every table has to be created and
        ''' added before the relation at the end, because the relation's constructor reads IdColumn
        ''' from both tables, and Relations.Add needs those tables to already belong to this set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "dsCALSAVOGeneral"
            ' An empty prefix writes this set's XML elements in its namespace with no prefix.
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsCALSAVOGeneral.xsd"
            ' Constraint checking is on for any constraints the tables carry. The relation below
            ' is built without constraints, so it adds none.
            Me.EnforceConstraints = true
            ' IncludeSchema writes the schema into the serialized stream along with the data, so
            ' the receiving side can rebuild these tables without already knowing the type.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each pair of lines follows the same pattern: create the typed table, keep it in its
            ' field for the typed accessors, then add it to the base collection. Table names must
            ' be unique within one set, so adding two tables with the same name would throw.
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
            ' Tables whose names start with an underscore follow the same pattern. The field name
            ' is just the table name with "table" in front of it.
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
            ' The notification table has to be added before its attachments table is added at 89,
            ' and both have to be in the set before the relation at 101 can be built.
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
            ' The last argument, false, tells the relation not to create constraints. Attachment
            ' rows therefore link to notification rows by Id for parent and child navigation only:
            ' an attachment whose Id has no matching notification is still accepted, and deleting
            ' a notification does not cascade to its attachments.
            Me.relationfk_EmailNotificationAttachments_Id = New System.Data.DataRelation("fk_EmailNotificationAttachments_Id", New System.Data.DataColumn() {Me.table_EmailNotification.IdColumn}, New System.Data.DataColumn() {Me.table_EmailNotificationAttachments.IdColumn}, false)
            ' Relation names must be unique in the collection, so calling this setup twice on the
            ' same instance would fail here.
            Me.Relations.Add(Me.relationfk_EmailNotificationAttachments_Id)
        End Sub
        
        ''' <summary>
        ''' Component serializers look up a method named ShouldSerialize followed by the property
        ''' name. Returning false tells them to skip that table property, because the table's
        ''' contents already travel with the DataSet's own serialization. Every method in this group
        ''' follows the same rule.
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
        
        ''' <summary>
        ''' This table is the parent in the relation built in InitClass, but its property is still
        ''' excluded in the same way as the others. The relation is not affected by this setting.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the child side of the Id relation. Like its parent, it is left out of
        ''' per-property serialization.
        ''' </summary>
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGetCRExportDistinctValue() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handles collection change notifications for the set's schema. Its signature matches the
        ''' component model's collection change handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only a removal calls InitVars. Adds and refreshes leave the set's state as it is.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Used as the XML schema provider for this set. It returns a complex type made of a single
        ''' sequence that holds an element wildcard limited to the set's namespace. As a side
        ''' effect, it makes sure the set's full schema is present in the caller's schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A new instance is built only to read its namespace and schema. Building it runs the
            ' whole table setup, so every call pays the cost of creating all the tables.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The wildcard accepts any element from the set's namespace, so the actual shape of
            ' the data comes from the full schema added below, not from this type.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' Gets the schema object that the set itself would write, so it can be compared with
            ' what the schema set already holds.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when the schema set already has at least one schema
            ' for the same target namespace. Otherwise the code goes straight to adding the
            ' schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The set's own schema is written once into s1. Each candidate is then written
                    ' into s2, which is reused and cleared with SetLength(0) before each write, so
                    ' bytes from an earlier candidate never remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths is a cheap first filter. Streams of different lengths
                        ' cannot match, so the byte loop runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound, because writing left each position at its
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams, and ReadByte advances
                            ' both positions. The loop stops at the end of s1 or at the first byte
                            ' that differs. For example, with two 1200-byte streams that differ at
                            ' offset 500, reading that byte moves s1 to position 501 and the loop
                            ' ends, so the check below sees 501 rather than 1200 and moves on to
                            ' the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 can only be at its end if every byte was equal, which means the
                            ' candidate is an identical copy of this set's schema.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already present, so nothing is added and
                                ' the schema set keeps a single copy.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was not in the set, or when no candidate matched byte for
            ' byte. In the second case the set then holds more than one schema for that namespace.
            xs.Add(dsSchema)
            ' Both paths return the same wildcard type. The only difference between them is
            ' whether the schema set was changed.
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
            ''' Each column field backs one of the read-only accessor properties below. Callers can
            ''' index rows with those DataColumn objects instead of looking columns up by name.
            ''' </summary>
            Private columnqEmailGrp As DataColumn
            
            Private columnEmailAdd As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Public constructor for a standalone table. BeginInit and EndInit wrap the column
            ''' setup, so the table treats InitClass as a single initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before the columns are built, so the table is already known by
                ' its name while InitClass runs.
                Me.TableName = "aaDORDAVIOEmailAddCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table that takes its settings from an existing table. It
            ''' copies settings only, not columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because its DataSet property is read
                ' here and a table with none would throw. A setting is copied only when it differs
                ' from the one on the source's DataSet, so values the source inherited stay
                ' inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and minimum capacity are copied in every case, with no comparison against
                ' the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base class restores the table from the serialized
            ''' data, and then InitVars is called on the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the stored DataColumn objects themselves, not copies. A
            ''' row indexed with one of them reads that column directly.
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
            ''' Count is hidden from property browsers and always equals the number of rows in the
            ''' Rows collection, including rows marked deleted that have not yet been accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEmailAddCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. A row that is not an
                    ' aaDORDAVIOEmailAddCalsavoRow makes the CType cast throw.
                    Return CType(Me.Rows(index),aaDORDAVIOEmailAddCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Both events use this table's own handler delegate type. Subscribers attach to the
            ''' table instance itself, not to the DataSet.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowChanging As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowChanged As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
