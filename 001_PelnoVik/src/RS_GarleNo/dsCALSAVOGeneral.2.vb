' Builds a DataSet holding 36 typed tables and one relation, all created in InitClass. Each table
' is constructed and added to the base Tables collection before the relation is made. The relation
' ties the Id column of _EmailNotification to the Id column of _EmailNotificationAttachments. Each
' ShouldSerialize function returns false, SchemaChanged calls InitVars when a table is removed,
' and GetTypedDataSetSchema adds the DataSet schema to a schema set unless a matching schema is
' already there. The nested aaDORDAVIOEmailAddCalsavoDataTable gives typed access to its columns,
' rows and row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the name of the root element when the DataSet is written as XML,
            ' so changing it changes what readers of that XML must expect.
            Me.DataSetName = "dsCALSAVOGeneral"
            Me.Prefix = ""
            ' GetTypedDataSetSchema reads this value back through ds.Namespace for the xs:any
            ' wildcard, and the DataSet schema carries it as its target namespace, so changing it
            ' changes which schemas count as matches there.
            Me.Namespace = "http://tempuri.org/dsCALSAVOGeneral.xsd"
            ' With EnforceConstraints true, any unique or foreign key constraints on the tables
            ' are checked as rows change, and a violation throws ConstraintException instead of
            ' being deferred.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization write the full table and column schema along with
            ' the data, so the receiving side can rebuild the structure without relying on its own
            ' copy.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' The order of these Add calls fixes each table's index in Tables:
            ' aaDORDAVIOEmailAddCalsavo is Tables(0), and pConvertNoToLetter, the 36th table
            ' added, is Tables(35). Code that reaches tables by index depends on this order.
            Me.tableaaDORDAVIOEmailAddCalsavo = New aaDORDAVIOEmailAddCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOEmailAddCalsavo)
            Me.tableaaDORDAVIOGrpValidationCalsavo = New aaDORDAVIOGrpValidationCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOGrpValidationCalsavo)
            Me.tableaaDORDAVIOSendTrusteeRepCalsavo = New aaDORDAVIOSendTrusteeRepCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOSendTrusteeRepCalsavo)
            Me.tableaaDORDAVIOTrusteeEmailCalsavo = New aaDORDAVIOTrusteeEmailCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOTrusteeEmailCalsavo)
            Me.tableaaDORDAVIORepWizCalsavo = New aaDORDAVIORepWizCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORepWizCalsavo)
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
            ' _EmailNotification must be in Tables before the relation is built, because a
            ' DataRelation can only join tables that belong to the same DataSet.
            Me.table_EmailNotification = New _EmailNotificationDataTable()
            MyBase.Tables.Add(Me.table_EmailNotification)
            Me.table_EmailSetting = New _EmailSettingDataTable()
            MyBase.Tables.Add(Me.table_EmailSetting)
            Me.tableaaDORDAVIOMngExtMapCashCPPdf = New aaDORDAVIOMngExtMapCashCPPdfDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOMngExtMapCashCPPdf)
            ' The attachments table is added before the relation too, for the same reason: the
            ' relation refers to its Id column as the child.
            Me.table_EmailNotificationAttachments = New _EmailNotificationAttachmentsDataTable()
            MyBase.Tables.Add(Me.table_EmailNotificationAttachments)
            Me.tablepConvertNoToLetter = New pConvertNoToLetterDataTable()
            MyBase.Tables.Add(Me.tablepConvertNoToLetter)
            ' Each side of the relation is a single column, Id in the parent and Id in the child.
            ' The final false means no UniqueConstraint or ForeignKeyConstraint is created.
            ' Attachment rows whose Id has no matching notification are still accepted, and parent
            ' Ids are not forced unique by this relation, but GetChildRows and GetParentRow still
            ' navigate between the tables.
            Me.relationfk_EmailNotificationAttachments_Id = New Global.System.Data.DataRelation("fk_EmailNotificationAttachments_Id", New Global.System.Data.DataColumn() {Me.table_EmailNotification.IdColumn}, New Global.System.Data.DataColumn() {Me.table_EmailNotificationAttachments.IdColumn}, false)
            ' Adding to Relations registers the relation under its name, so a second relation with
            ' the same name in this DataSet would throw.
            Me.Relations.Add(Me.relationfk_EmailNotificationAttachments_Id)
        End Sub
        
        ''' <summary>
        ''' Under the ShouldSerialize naming pattern used by component serialization, returning
        ''' false tells a serializer not to persist the matching table member. Each of the 36
        ''' functions that follow, one per table, returns false in the same way, so table contents
        ''' move only through the DataSet's own serialization.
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
        Private Function ShouldSerializeaaDORDAVIORepWizCalsavo() As Boolean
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_EmailNotification() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_EmailSetting() As Boolean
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
        
        ''' <summary>
        ''' This is the last of the ShouldSerialize functions and covers the table added last in
        ''' InitClass. A table added to InitClass would get a matching function here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepConvertNoToLetter() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handles collection change notifications. Only a Remove action calls InitVars, while Add
        ''' and Refresh leave everything as it is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Removal is the one action handled, so dropping a table from Tables triggers
            ' InitVars, while adding one triggers nothing here.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a complex type whose content is a wildcard for this DataSet's namespace and
        ''' makes sure the set xs holds the DataSet schema. The schema is added only when no schema
        ''' already in xs for that namespace passes the byte comparison below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built only to read its Namespace and its serializable schema. It
            ' is never returned or kept.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The xs:any wildcard lets the returned type accept any element in the DataSet
            ' namespace, so the type declares no tables itself. Their real structure lives in
            ' dsSchema, which ends up in xs.
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison only runs when xs already has schemas under the same target
            ' namespace. Otherwise control drops straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds dsSchema written out once. s2 is reused for each candidate schema, so
                ' the DataSet schema is serialized only one time however many candidates there
                ' are.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' The enumeration covers only schemas registered under dsSchema's target
                    ' namespace, not every schema in xs.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write discards the previous candidate's bytes.
                        ' Without it, a shorter later candidate would leave old bytes behind and
                        ' the length test would compare the wrong sizes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test rejects a candidate cheaply before any byte is read. For
                        ' example, if s1 holds 1200 bytes and the candidate writes 1180, the loop
                        ' moves on without comparing content.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left each Position at its
                            ' end, and ReadByte reads from the current position.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and advances both
                            ' together. The loop ends either at the end of s1 or when a pair of
                            ' bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop leaves s1 at its end, the candidate is treated as
                            ' already present. The wrapper type is returned at once and dsSchema
                            ' is not added again.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed on this early exit too.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every way out: the early
                    ' return, a loop that finds no match, or an exception thrown while writing a
                    ' schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This Add is reached when xs had no schema for the namespace or no candidate matched.
            ' It is the one place where this method changes xs.
            xs.Add(dsSchema)
            ' The same wrapper type is returned on both paths, so callers cannot tell from the
            ' result whether dsSchema was added.
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOEmailAddCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOEmailAddCalsavoRow)
            
            ''' <summary>
            ''' TableName is set before InitClass runs, so the setup already sees the final name.
            ''' InitClass runs between BeginInit and EndInit, which groups the setup into one
            ''' initialization that the table completes at EndInit.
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
            ''' Copies table-level settings from an existing table into a new instance. Only
            ''' settings that differ from the source's DataSet are copied, so the rest are taken
            ''' from whatever DataSet the new table later joins. table.DataSet must not be Nothing,
            ''' because the comparisons below dereference it and would throw NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table overrides its DataSet's
                ' value. A table that simply follows its DataSet leaves this instance's default
                ' untouched.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. Two CultureInfo instances both
                ' named en-US count as equal, and no override is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule, copied only when the source table's namespace
                ' differs from its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. Columns and rows are not
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info, and InitVars is then called on the restored content.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This and the next three column properties return their stored field directly,
            ''' without looking the column up by name in Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEmailGrpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEmailGrp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailAddColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmailAdd
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Count simply reports Rows.Count, so a table holding three rows returns 3.
            ''' Browsable(false) hides the property from property grids.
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
                    ' An index below 0 or at or past Count throws from Rows. The cast succeeds
                    ' because this table creates its rows as aaDORDAVIOEmailAddCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOEmailAddCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These three events are declared with the table's own row-change delegate, so
            ''' handlers receive arguments for this table's row type instead of a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowChanging As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The Changed event uses the same typed delegate as the Changing event, so one handler
            ''' method can be attached to both.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowChanged As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting event also shares the typed delegate, so the handler signature stays
            ''' the same for deletes as for other changes.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowDeleting As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
