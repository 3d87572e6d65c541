' Implements a strongly typed DataSet that exposes each table through a read-only property
' returning a cached typed field, plus the logic that keeps those fields bound to the base Tables
' collection. Whenever the set of tables is rebuilt, by cloning or by XML deserialization,
' InitVars looks every table up again by name, casts it to its typed class, optionally lets the
' table refresh its own internals, and re-fetches the one named relation. ReadXmlSerializable
' either rebuilds the tables from a schema carried in the XML or reads rows into the existing
' typed tables, and both paths finish with InitVars. GetSchemaSerializable derives the XML schema
' from the dataset's current structure by writing it to memory and parsing it back.
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        ''' <summary>
        ''' Browsable(false) hides this table from the designer's property grid, and
        ''' DesignerSerializationVisibility.Content makes designer serialization persist the table's
        ''' contents rather than assign the property. That matters because the property has no
        ''' setter. DebuggerNonUserCode makes the debugger step over this getter as non-user code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOFileUploadOptionCalsavo() As aaDORDAVIOFileUploadOptionCalsavoDataTable
            Get
                ' Returns the cached field instead of searching Tables, so the value is only as
                ' current as the last InitVars call. It is Nothing when no table named
                ' "aaDORDAVIOFileUploadOptionCalsavo" existed at that point, for example after
                ' reading XML whose embedded schema lacked it.
                Return Me.tableaaDORDAVIOFileUploadOptionCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOFileUploadHst() As aaDORDAVIOFileUploadHstDataTable
            Get
                ' Same cached-field rule: this returns whatever InitVars last bound under the name
                ' "aaDORDAVIOFileUploadHst". Callers should expect Nothing if that table was
                ' absent.
                Return Me.tableaaDORDAVIOFileUploadHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _EmailNotification() As _EmailNotificationDataTable
            Get
                ' Backed by table_EmailNotification, which InitVars rebinds. This table is one end
                ' of the relation cached in relationfk_EmailNotificationAttachments_Id.
                Return Me.table_EmailNotification
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOMngExtMapCashCPPdf() As aaDORDAVIOMngExtMapCashCPPdfDataTable
            Get
                ' Returns the field bound by InitVars for "aaDORDAVIOMngExtMapCashCPPdf". It does
                ' not create the table if it is missing.
                Return Me.tableaaDORDAVIOMngExtMapCashCPPdf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _EmailNotificationAttachments() As _EmailNotificationAttachmentsDataTable
            Get
                ' The attachments table that InitVars binds alongside the relation named
                ' "fk_EmailNotificationAttachments_Id". Rows here can be reached from the
                ' notification rows through that relation.
                Return Me.table_EmailNotificationAttachments
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pConvertNoToLetter() As pConvertNoToLetterDataTable
            Get
                ' Cached reference to the table named "pConvertNoToLetter". It is refreshed only
                ' when InitVars runs, for instance after Clone or ReadXmlSerializable.
                Return Me.tablepConvertNoToLetter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _EmailSetting() As _EmailSettingDataTable
            Get
                ' Returns the field InitVars binds to the "_EmailSetting" table, or Nothing if
                ' that table was not present.
                Return Me.table_EmailSetting
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORepWizCalsavo() As aaDORDAVIORepWizCalsavoDataTable
            Get
                ' Cached typed reference for "aaDORDAVIORepWizCalsavo". Reading it after the
                ' tables were replaced but before InitVars would give a table no longer in this
                ' dataset.
                Return Me.tableaaDORDAVIORepWizCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOBlockedBackDatedLog() As aaDORDAVIOBlockedBackDatedLogDataTable
            Get
                ' Returns the field for "aaDORDAVIOBlockedBackDatedLog" as set by the last
                ' InitVars.
                Return Me.tableaaDORDAVIOBlockedBackDatedLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetCRExportDistinctValue() As spGetCRExportDistinctValueDataTable
            Get
                ' Returns the field for "spGetCRExportDistinctValue". Like every typed property
                ' here, it is a plain field read with no lookup or creation.
                Return Me.tablespGetCRExportDistinctValue
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is visible to designers and is settable. The
        ''' chosen mode is kept in a backing field so that Clone can carry it to the copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Reads the backing field rather than the base property, so the value here is what
                ' ReadXmlSerializable and Clone act upon.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Only stores the value; it performs no validation or immediate serialization
                ' work.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base Tables property only to mark it Hidden for designer serialization. It
        ''' still returns the very same collection, so adding or removing tables through it bypasses
        ''' the typed fields until InitVars runs again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' The same collection that InitVars reads by table name and that
                ' ReadXmlSerializable adds typed tables into.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows Relations only to hide it from designer serialization. The returned collection
        ''' is the base one, which holds the relation InitVars caches by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                ' Relations added or removed through this collection are not reflected in the
                ' cached relation field until InitVars runs.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Sets up the derived dataset by running InitClass between BeginInit and EndInit, so
        ''' DataSet treats the whole setup as a single initialization. EndInit is where DataSet
        ''' finishes any work it deferred during that span.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' BeginInit must come before InitClass; otherwise the setup would not be bracketed as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            ' Completes the initialization begun above. Omitting it would leave the dataset marked
            ' as still initializing.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Produces a structural copy whose typed properties point at the copy's own tables rather
        ''' than at this instance's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' DataSet.Clone copies structure without rows and creates an instance of the same
            ' runtime type, which is why the cast to dsCALSAVOGeneral succeeds.
            Dim cln As dsCALSAVOGeneral = CType(MyBase.Clone,dsCALSAVOGeneral)
            ' The clone's cached table and relation fields must be bound to its own Tables and
            ' Relations. Without this, its typed properties would not reflect the cloned
            ' collections.
            cln.InitVars
            ' Copied explicitly so that the copy serializes its schema the same way as the source.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False tells the designer and serializer not to persist the Tables collection
        ''' itself; the typed members describe the tables instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same as for Tables: False keeps the Relations collection out of designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Called when the dataset is read through IXmlSerializable. It either accepts a schema
        ''' carried in the XML or reads rows into the structure this class already has.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' DetermineSchemaSerializationMode inspects the incoming XML to find out whether it
            ' carries a full schema. Only in the IncludeSchema case is the table set rebuilt from
            ' the stream.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties this dataset's tables and relations first, so the typed tables
                ' added below do not collide by name with existing ones.
                Me.Reset
                ' Reading into a plain untyped DataSet first lets each incoming table be found by
                ' name and turned into its typed class one at a time.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                ' Each block adds a typed table only when the stream contained a table of exactly
                ' that name. Missing tables are left out and their properties become Nothing after
                ' InitVars. A table whose name matches no branch is not added here, though the
                ' Merge below can still bring it in untyped.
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
                ' Tables with a leading underscore follow the same rule: the name must match
                ' exactly for the typed version to be created.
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
                ' The typed table is built from the incoming untyped one, so its columns come from
                ' the stream's schema while its rows arrive through the later Merge.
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
                ' Last of the name checks. After this point only the tables the stream actually
                ' contained are present in MyBase.Tables.
                If (Not (ds.Tables("spGetCRExportDistinctValue")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetCRExportDistinctValueDataTable(ds.Tables("spGetCRExportDistinctValue")))
                End If
                ' The dataset-level settings are copied from the parsed data before Merge. This
                ' way the merge runs with the incoming locale, case sensitivity and constraint
                ' enforcement rather than whatever remained after Reset.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                ' CaseSensitive affects string comparisons in constraints and lookups, so it must
                ' be set before rows are merged in.
                Me.CaseSensitive = ds.CaseSensitive
                ' If EnforceConstraints is True, the rows merged next are checked against the
                ' constraints of the typed tables as they arrive.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add fills the typed
                ' tables added above with the incoming rows. Any table or column not yet present
                ' is added instead of discarded, so nothing read from the stream is lost.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds every typed field and the cached relation to the tables just assembled.
                ' Without this call, the properties would still hold references from before Reset.
                Me.InitVars
            Else
                ' Without an embedded schema, the XML is read straight into the existing typed
                ' tables, whose structure is defined by this class.
                Me.ReadXml(reader)
                ' Still required here, because ReadXml can add tables the fields do not yet
                ' reference.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the XmlSchema for IXmlSerializable by serializing the dataset's current
        ''' structure, so the schema always reflects the tables present at call time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to an in-memory buffer, not to a file or network stream, and
            ' is parsed back from that same buffer.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Passing Nothing as the encoding lets XmlTextWriter use its default UTF-8 encoding,
            ' which the reader below accepts.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Writing leaves the position at the end of the stream. Rewinding to 0 is needed, or
            ' XmlSchema.Read would start at the end and find no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Convenience overload that rebinds the fields and also asks each present table to refresh
        ''' its own internals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Equivalent to InitVars(True); Clone and ReadXmlSerializable use this full form.
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' For each table name, this looks the table up in MyBase.Tables, casts it with CType, and
        ''' stores it in its field. When initTable is True, it also calls that table's own InitVars.
        ''' A missing table yields Nothing, which CType passes through, while a table of the right
        ''' name but a different class would make CType throw InvalidCastException. With initTable
        ''' False, only the dataset-level references are refreshed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' For example, after an IncludeSchema read that contained "aaDORDAVIOEmailAddCalsavo",
            ' this field receives that typed table. If the stream lacked it, the field becomes
            ' Nothing and the block below is skipped.
            Me.tableaaDORDAVIOEmailAddCalsavo = CType(MyBase.Tables("aaDORDAVIOEmailAddCalsavo"),aaDORDAVIOEmailAddCalsavoDataTable)
            If (initTable = true) Then
                ' The null check is what allows a dataset to have only some of its tables, as the
                ' XML read path can produce.
                If (Not (Me.tableaaDORDAVIOEmailAddCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOEmailAddCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOGrpValidationCalsavo = CType(MyBase.Tables("aaDORDAVIOGrpValidationCalsavo"),aaDORDAVIOGrpValidationCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOGrpValidationCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOGrpValidationCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOSendTrusteeRepCalsavo = CType(MyBase.Tables("aaDORDAVIOSendTrusteeRepCalsavo"),aaDORDAVIOSendTrusteeRepCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOSendTrusteeRepCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOSendTrusteeRepCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOTrusteeEmailCalsavo = CType(MyBase.Tables("aaDORDAVIOTrusteeEmailCalsavo"),aaDORDAVIOTrusteeEmailCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOTrusteeEmailCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOTrusteeEmailCalsavo.InitVars
                End If
            End If
            ' Names without a common prefix, such as "GeneralLookUp", are looked up exactly the
            ' same way; the field name simply adds "table" to the table name.
            Me.tableGeneralLookUp = CType(MyBase.Tables("GeneralLookUp"),GeneralLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tableGeneralLookUp) Is Nothing) Then
                    Me.tableGeneralLookUp.InitVars
                End If
            End If
            Me.tablepaaDORDAVIORepWizLookUp = CType(MyBase.Tables("paaDORDAVIORepWizLookUp"),paaDORDAVIORepWizLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIORepWizLookUp) Is Nothing) Then
                    Me.tablepaaDORDAVIORepWizLookUp.InitVars
                End If
            End If
            Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = CType(MyBase.Tables("paaDORDAVIORepWizCALSAVOSelectUngroupReportID"),paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID) Is Nothing) Then
                    Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.InitVars
                End If
            End If
            Me.table_ReportWizardTree = CType(MyBase.Tables("_ReportWizardTree"),_ReportWizardTreeDataTable)
            If (initTable = true) Then
                If (Not (Me.table_ReportWizardTree) Is Nothing) Then
                    Me.table_ReportWizardTree.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptTypeCALSAVO = CType(MyBase.Tables("aaDORDAVIORptTypeCALSAVO"),aaDORDAVIORptTypeCALSAVODataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptTypeCALSAVO) Is Nothing) Then
                    Me.tableaaDORDAVIORptTypeCALSAVO.InitVars
                End If
            End If
            Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType = CType(MyBase.Tables("paaDORDAVIORptTypeSelectByAssociateByRptType"),paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType) Is Nothing) Then
                    Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptWizardTemplateSave = CType(MyBase.Tables("aaDORDAVIORptWizardTemplateSave"),aaDORDAVIORptWizardTemplateSaveDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptWizardTemplateSave) Is Nothing) Then
                    Me.tableaaDORDAVIORptWizardTemplateSave.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptDataDependencyList = CType(MyBase.Tables("aaDORDAVIORptDataDependencyList"),aaDORDAVIORptDataDependencyListDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptDataDependencyList) Is Nothing) Then
                    Me.tableaaDORDAVIORptDataDependencyList.InitVars
                End If
            End If
            Me.tableaaDORDAVIOPriceChangeLimitCalsavo = CType(MyBase.Tables("aaDORDAVIOPriceChangeLimitCalsavo"),aaDORDAVIOPriceChangeLimitCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOPriceChangeLimitCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOPriceChangeLimitCalsavo.InitVars
                End If
            End If
            ' Same pattern for the underscore-prefixed tables; the field is table_CollateParam,
            ' and the lookup uses the name with its underscore.
            Me.table_CollateParam = CType(MyBase.Tables("_CollateParam"),_CollateParamDataTable)
            If (initTable = true) Then
                If (Not (Me.table_CollateParam) Is Nothing) Then
                    Me.table_CollateParam.InitVars
                End If
            End If
            Me.table_CollateParamSetting = CType(MyBase.Tables("_CollateParamSetting"),_CollateParamSettingDataTable)
            If (initTable = true) Then
                If (Not (Me.table_CollateParamSetting) Is Nothing) Then
                    Me.table_CollateParamSetting.InitVars
                End If
            End If
            Me.tablesp_CollateParamInsertUpdate = CType(MyBase.Tables("sp_CollateParamInsertUpdate"),sp_CollateParamInsertUpdateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CollateParamInsertUpdate) Is Nothing) Then
                    Me.tablesp_CollateParamInsertUpdate.InitVars
                End If
            End If
            Me.tableaaDORDAVIOSqlEnqCalsavo = CType(MyBase.Tables("aaDORDAVIOSqlEnqCalsavo"),aaDORDAVIOSqlEnqCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOSqlEnqCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOSqlEnqCalsavo.InitVars
                End If
            End If
            Me.table_RptMailList = CType(MyBase.Tables("_RptMailList"),_RptMailListDataTable)
            If (initTable = true) Then
                If (Not (Me.table_RptMailList) Is Nothing) Then
                    Me.table_RptMailList.InitVars
                End If
            End If
            Me.table_RptWidgetUser = CType(MyBase.Tables("_RptWidgetUser"),_RptWidgetUserDataTable)
            If (initTable = true) Then
                If (Not (Me.table_RptWidgetUser) Is Nothing) Then
                    Me.table_RptWidgetUser.InitVars
                End If
            End If
            Me.table_RptWidget = CType(MyBase.Tables("_RptWidget"),_RptWidgetDataTable)
            If (initTable = true) Then
                If (Not (Me.table_RptWidget) Is Nothing) Then
                    Me.table_RptWidget.InitVars
                End If
            End If
            Me.table_Budget = CType(MyBase.Tables("_Budget"),_BudgetDataTable)
            If (initTable = true) Then
                If (Not (Me.table_Budget) Is Nothing) Then
                    Me.table_Budget.InitVars
                End If
            End If
            Me.tableaaDORDAVIOAuditLog = CType(MyBase.Tables("aaDORDAVIOAuditLog"),aaDORDAVIOAuditLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOAuditLog) Is Nothing) Then
                    Me.tableaaDORDAVIOAuditLog.InitVars
                End If
            End If
            Me.tableFoDORDAVIOQuotationTrn = CType(MyBase.Tables("FoDORDAVIOQuotationTrn"),FoDORDAVIOQuotationTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFoDORDAVIOQuotationTrn) Is Nothing) Then
                    Me.tableFoDORDAVIOQuotationTrn.InitVars
                End If
            End If
            Me.tableaaDORDAVIOMngCalsavo = CType(MyBase.Tables("aaDORDAVIOMngCalsavo"),aaDORDAVIOMngCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOMngCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOMngCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOGeneralStaticCalsavo = CType(MyBase.Tables("aaDORDAVIOGeneralStaticCalsavo"),aaDORDAVIOGeneralStaticCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOGeneralStaticCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOGeneralStaticCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOGeneralStaticHst = CType(MyBase.Tables("aaDORDAVIOGeneralStaticHst"),aaDORDAVIOGeneralStaticHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOGeneralStaticHst) Is Nothing) Then
                    Me.tableaaDORDAVIOGeneralStaticHst.InitVars
                End If
            End If
            Me.tableaaDORDAVIOEnquiryCalsavo = CType(MyBase.Tables("aaDORDAVIOEnquiryCalsavo"),aaDORDAVIOEnquiryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOEnquiryCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOEnquiryCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOEventLog = CType(MyBase.Tables("aaDORDAVIOEventLog"),aaDORDAVIOEventLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOEventLog) Is Nothing) Then
                    Me.tableaaDORDAVIOEventLog.InitVars
                End If
            End If
            ' This field backs the aaDORDAVIOFileUploadOptionCalsavo property, so the value
            ' assigned here is what that property returns until the next InitVars.
            Me.tableaaDORDAVIOFileUploadOptionCalsavo = CType(MyBase.Tables("aaDORDAVIOFileUploadOptionCalsavo"),aaDORDAVIOFileUploadOptionCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOFileUploadOptionCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOFileUploadOptionCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOFileUploadHst = CType(MyBase.Tables("aaDORDAVIOFileUploadHst"),aaDORDAVIOFileUploadHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOFileUploadHst) Is Nothing) Then
                    Me.tableaaDORDAVIOFileUploadHst.InitVars
                End If
            End If
            ' Binding both email tables here, before the relation lookup at the end, keeps the
            ' notification table and the cached relation drawn from the same rebuilt dataset.
            Me.table_EmailNotification = CType(MyBase.Tables("_EmailNotification"),_EmailNotificationDataTable)
            If (initTable = true) Then
                If (Not (Me.table_EmailNotification) Is Nothing) Then
                    Me.table_EmailNotification.InitVars
                End If
            End If
            Me.tableaaDORDAVIOMngExtMapCashCPPdf = CType(MyBase.Tables("aaDORDAVIOMngExtMapCashCPPdf"),aaDORDAVIOMngExtMapCashCPPdfDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOMngExtMapCashCPPdf) Is Nothing) Then
                    Me.tableaaDORDAVIOMngExtMapCashCPPdf.InitVars
                End If
            End If
            ' Attachments table, the other end of the relation fetched below.
            Me.table_EmailNotificationAttachments = CType(MyBase.Tables("_EmailNotificationAttachments"),_EmailNotificationAttachmentsDataTable)
            If (initTable = true) Then
                If (Not (Me.table_EmailNotificationAttachments) Is Nothing) Then
                    Me.table_EmailNotificationAttachments.InitVars
                End If
            End If
            Me.tablepConvertNoToLetter = CType(MyBase.Tables("pConvertNoToLetter"),pConvertNoToLetterDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepConvertNoToLetter) Is Nothing) Then
                    Me.tablepConvertNoToLetter.InitVars
                End If
            End If
            Me.table_EmailSetting = CType(MyBase.Tables("_EmailSetting"),_EmailSettingDataTable)
            If (initTable = true) Then
                If (Not (Me.table_EmailSetting) Is Nothing) Then
                    Me.table_EmailSetting.InitVars
                End If
            End If
            Me.tableaaDORDAVIORepWizCalsavo = CType(MyBase.Tables("aaDORDAVIORepWizCalsavo"),aaDORDAVIORepWizCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORepWizCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIORepWizCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOBlockedBackDatedLog = CType(MyBase.Tables("aaDORDAVIOBlockedBackDatedLog"),aaDORDAVIOBlockedBackDatedLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOBlockedBackDatedLog) Is Nothing) Then
                    Me.tableaaDORDAVIOBlockedBackDatedLog.InitVars
                End If
            End If
            ' Last table binding. After this, every typed property reflects the current Tables
            ' collection, each one either a typed table or Nothing.
            Me.tablespGetCRExportDistinctValue = CType(MyBase.Tables("spGetCRExportDistinctValue"),spGetCRExportDistinctValueDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetCRExportDistinctValue) Is Nothing) Then
                    Me.tablespGetCRExportDistinctValue.InitVars
                End If
            End If
            ' The relation is fetched fresh from Relations by name, because Reset or Clone
            ' replaces relation objects, and a relation kept from before would no longer belong to
            ' this dataset. Unlike the tables, it is neither null-checked nor initialized further.
            Me.relationfk_EmailNotificationAttachments_Id = Me.Relations("fk_EmailNotificationAttachments_Id")
        End Sub
        
    End Class
    
End Namespace
