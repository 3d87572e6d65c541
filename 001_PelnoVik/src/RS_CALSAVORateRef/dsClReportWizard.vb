' Defines a typed DataSet with eight tables, each reachable through a read-only property that
' returns a private field. The public constructor creates the tables in InitClass. The
' serialization constructor and ReadXmlSerializable restore them from binary data, from an inline
' XML schema or from plain XML, and InitVars then rebinds each field to the table of that name in
' the collection. SchemaChanged listens to the Tables and Relations collections and reruns
' InitVars when an item is removed, which keeps the fields in step with the collection.
' GetSchemaSerializable and GetTypedDataSetSchema describe the schema to XML serialization.
' GetTypedDataSetSchema adds that schema to a schema set only when no byte-identical copy is
' already there.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsClReportWizard"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' InitClass sets each table field when the DataSet is built, and InitVars resets it after
        ''' deserialization, cloning or a table removal. A field is Nothing when the collection
        ''' holds no table by that name, for example when restored data lacked the table.
        ''' </summary>
        Private table_ReportWizardTree As _ReportWizardTreeDataTable
        
        Private tableaaDORDAVIORptAttributeTypeCalsavo As aaDORDAVIORptAttributeTypeCalsavoDataTable
        
        Private tablepaaDORDAVIORptWizardTemplateSaveGetList As paaDORDAVIORptWizardTemplateSaveGetListDataTable
        
        Private tableaaDORDAVIORptAttributeCalsavo As aaDORDAVIORptAttributeCalsavoDataTable
        
        Private tableaaDORDAVIORptUserRptProcSetting As aaDORDAVIORptUserRptProcSettingDataTable
        
        Private tableRepQuery As RepQueryDataTable
        
        Private tableaaDORDAVIORptQueryCalsavo As aaDORDAVIORptQueryCalsavoDataTable
        
        Private tabletmpBloombergDataHst As tmpBloombergDataHstDataTable
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so serialized output carries the full schema and the
        ''' restoring side can rebuild typed tables from it. InitClass assigns the same value again
        ''' through the overridden property.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Builds an empty DataSet holding all eight typed tables, ready to be filled.
            MyBase.New
            ' BeginInit and EndInit bracket InitClass, so the DataSet treats the table setup as
            ' one initialization block.
            Me.BeginInit
            Me.InitClass
            ' One delegate serves both the Tables and the Relations collection. It is attached
            ' after InitClass, so the eight initial Adds never reach SchemaChanged.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passing False for the last argument stops the base constructor from building the
            ' schema itself, so the branches below decide how the tables come back.
            MyBase.New(info, context, false)
            ' In the binary format the base has already restored the typed tables and their rows.
            ' Each typed table's own serialization constructor also calls its InitVars, so
            ' InitVars(False) only rebinds the DataSet's fields and skips the per-table step.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string under the "XmlSchema" key. The XML-based paths below
            ' both need it before any row data can be read.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' When the schema is included, it is parsed into a scratch DataSet. Each known table
            ' found there gets a typed wrapper built with the copy constructor, so a table missing
            ' from the schema gets no wrapper and its field stays Nothing.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("_ReportWizardTree")) Is Nothing) Then
                    MyBase.Tables.Add(New _ReportWizardTreeDataTable(ds.Tables("_ReportWizardTree")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptAttributeTypeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIORptWizardTemplateSaveGetListDataTable(ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptAttributeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptAttributeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptUserRptProcSetting")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptUserRptProcSettingDataTable(ds.Tables("aaDORDAVIORptUserRptProcSetting")))
                End If
                If (Not (ds.Tables("RepQuery")) Is Nothing) Then
                    MyBase.Tables.Add(New RepQueryDataTable(ds.Tables("RepQuery")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptQueryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptQueryCalsavoDataTable(ds.Tables("aaDORDAVIORptQueryCalsavo")))
                End If
                If (Not (ds.Tables("tmpBloombergDataHst")) Is Nothing) Then
                    MyBase.Tables.Add(New tmpBloombergDataHstDataTable(ds.Tables("tmpBloombergDataHst")))
                End If
                ' DataSet-level settings are taken from the parsed schema before Merge, so
                ' constraint enforcement and case sensitivity are already in place while columns
                ' and constraints are merged in.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The wrappers were created without columns. Merge with MissingSchemaAction.Add
                ' copies the columns, constraints and relations from the scratch DataSet into
                ' them. A table with no typed wrapper is added here as a plain DataTable.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' The parameterless overload also runs each table's InitVars, so the column fields
                ' bind to the columns that Merge just added.
                Me.InitVars
            Else
                ' Without an inline schema, the schema text is read straight into this DataSet
                ' instead of going through a scratch copy.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Row data is read from the serialization info only after the schema is in place,
            ' since rows need their tables and columns to exist first.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last, so the table Adds made during restoration never run
            ' SchemaChanged.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _ReportWizardTree() As _ReportWizardTreeDataTable
            Get
                ' Returns the cached field rather than looking the table up by name, so it shows
                ' the table as of the last InitClass or InitVars.
                Return Me.table_ReportWizardTree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptAttributeTypeCalsavo() As aaDORDAVIORptAttributeTypeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptAttributeTypeCalsavo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIORptWizardTemplateSaveGetList() As paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Get
                Return Me.tablepaaDORDAVIORptWizardTemplateSaveGetList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptAttributeCalsavo() As aaDORDAVIORptAttributeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptAttributeCalsavo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptUserRptProcSetting() As aaDORDAVIORptUserRptProcSettingDataTable
            Get
                Return Me.tableaaDORDAVIORptUserRptProcSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property RepQuery() As RepQueryDataTable
            Get
                Return Me.tableRepQuery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptQueryCalsavo() As aaDORDAVIORptQueryCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptQueryCalsavo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property tmpBloombergDataHst() As tmpBloombergDataHstDataTable
            Get
                Return Me.tabletmpBloombergDataHst
            End Get
        End Property
        
        ''' <summary>
        ''' The mode lives in a field of this class. Clone copies it across explicitly, while the
        ''' deserialization paths read the mode from the incoming data instead of from this
        ''' property.
        ''' </summary>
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
        
        ''' <summary>
        ''' Shadowed only to hide the collection from designer serialization. It returns the base
        ''' collection, so an Add or Remove through it still raises CollectionChanged and reaches
        ''' SchemaChanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' Override the base DataSet calls when the derived class must build its own schema. It
        ''' repeats the constructor's InitClass inside an initialization block.
        ''' </summary>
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
            ' The base Clone produces an instance of this type with a copied schema and no rows.
            ' Its cached table fields are not guaranteed to point at the tables now in its
            ' collection.
            Dim cln As dsClReportWizard = CType(MyBase.Clone,dsClReportWizard)
            ' InitVars rebinds the clone's fields, and each table's column fields, by table name.
            cln.InitVars
            ' Copied because the clone's own construction leaves IncludeSchema in the field, which
            ' would silently replace a mode chosen on the original.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' False keeps property-based serializers from writing the Tables collection. The
            ' tables are written through the DataSet's own schema and XML output instead.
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
            ' The reader is inspected to learn whether the XML carries an inline schema; that
            ' decides between rebuilding the typed tables and reading into the existing ones.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the current tables and relations. Without it, adding a typed wrapper
                ' whose name is already in the collection would throw DuplicateNameException.
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' One ReadXml call loads both the inline schema and the rows into the scratch
                ' DataSet.
                ds.ReadXml(reader)
                If (Not (ds.Tables("_ReportWizardTree")) Is Nothing) Then
                    MyBase.Tables.Add(New _ReportWizardTreeDataTable(ds.Tables("_ReportWizardTree")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptAttributeTypeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeTypeCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIORptWizardTemplateSaveGetListDataTable(ds.Tables("paaDORDAVIORptWizardTemplateSaveGetList")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptAttributeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptAttributeCalsavoDataTable(ds.Tables("aaDORDAVIORptAttributeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptUserRptProcSetting")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptUserRptProcSettingDataTable(ds.Tables("aaDORDAVIORptUserRptProcSetting")))
                End If
                If (Not (ds.Tables("RepQuery")) Is Nothing) Then
                    MyBase.Tables.Add(New RepQueryDataTable(ds.Tables("RepQuery")))
                End If
                If (Not (ds.Tables("aaDORDAVIORptQueryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORptQueryCalsavoDataTable(ds.Tables("aaDORDAVIORptQueryCalsavo")))
                End If
                If (Not (ds.Tables("tmpBloombergDataHst")) Is Nothing) Then
                    MyBase.Tables.Add(New tmpBloombergDataHstDataTable(ds.Tables("tmpBloombergDataHst")))
                End If
                ' As in the serialization constructor, DataSet-level settings are copied before
                ' Merge, so the merged data is checked under the incoming rules.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False and MissingSchemaAction.Add, the incoming columns,
                ' constraints and rows land in the empty wrappers. Any extra table from the XML is
                ' added as an untyped table.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Rebinds the DataSet fields and each table's column fields to the merged columns.
                ' Without this the typed properties could return tables that are no longer in the
                ' collection.
                Me.InitVars
            Else
                ' The XML is read into the tables already present from InitClass. InitVars
                ' afterwards refreshes the bindings in case reading changed the collection.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' The schema is written into a memory stream and read back as an XmlSchema object,
            ' because XML serialization wants the object form.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream so the reader starts at the first written byte; left at the end,
            ' the read would find no content.
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The usual entry point, rebinding both the DataSet's table fields and each table's
            ' column fields.
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Each field is looked up by table name. A missing table gives Nothing and is skipped for
        ''' table initialization. A table with that name that is not of the typed class makes CType
        ''' throw InvalidCastException. Passing False skips the per-table calls, for cases where
        ''' each table has already run its own InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The same pattern repeats for all eight tables, so a new table needs a matching block
            ' here, in InitClass and in both rebuild paths.
            Me.table_ReportWizardTree = CType(MyBase.Tables("_ReportWizardTree"),_ReportWizardTreeDataTable)
            If (initTable = true) Then
                If (Not (Me.table_ReportWizardTree) Is Nothing) Then
                    Me.table_ReportWizardTree.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptAttributeTypeCalsavo = CType(MyBase.Tables("aaDORDAVIORptAttributeTypeCalsavo"),aaDORDAVIORptAttributeTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptAttributeTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIORptAttributeTypeCalsavo.InitVars
                End If
            End If
            Me.tablepaaDORDAVIORptWizardTemplateSaveGetList = CType(MyBase.Tables("paaDORDAVIORptWizardTemplateSaveGetList"),paaDORDAVIORptWizardTemplateSaveGetListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIORptWizardTemplateSaveGetList) Is Nothing) Then
                    Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptAttributeCalsavo = CType(MyBase.Tables("aaDORDAVIORptAttributeCalsavo"),aaDORDAVIORptAttributeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptAttributeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIORptAttributeCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptUserRptProcSetting = CType(MyBase.Tables("aaDORDAVIORptUserRptProcSetting"),aaDORDAVIORptUserRptProcSettingDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptUserRptProcSetting) Is Nothing) Then
                    Me.tableaaDORDAVIORptUserRptProcSetting.InitVars
                End If
            End If
            Me.tableRepQuery = CType(MyBase.Tables("RepQuery"),RepQueryDataTable)
            If (initTable = true) Then
                If (Not (Me.tableRepQuery) Is Nothing) Then
                    Me.tableRepQuery.InitVars
                End If
            End If
            Me.tableaaDORDAVIORptQueryCalsavo = CType(MyBase.Tables("aaDORDAVIORptQueryCalsavo"),aaDORDAVIORptQueryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORptQueryCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIORptQueryCalsavo.InitVars
                End If
            End If
            Me.tabletmpBloombergDataHst = CType(MyBase.Tables("tmpBloombergDataHst"),tmpBloombergDataHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tabletmpBloombergDataHst) Is Nothing) Then
                    Me.tabletmpBloombergDataHst.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the DataSet name, an empty prefix, the XML namespace and the serialization mode. It
        ''' then creates the eight tables with their parameterless constructors and adds them in the
        ''' order shown. Their table names are the keys that InitVars and the rebuild paths look up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "dsClReportWizard"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsClReportWizard.xsd"
            ' With enforcement on, a row that breaks a unique or foreign-key constraint raises an
            ' error when it is added or changed, not later.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            Me.table_ReportWizardTree = New _ReportWizardTreeDataTable()
            ' Adding each table before creating the next keeps the collection order equal to the
            ' order of the fields.
            MyBase.Tables.Add(Me.table_ReportWizardTree)
            Me.tableaaDORDAVIORptAttributeTypeCalsavo = New aaDORDAVIORptAttributeTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORptAttributeTypeCalsavo)
            Me.tablepaaDORDAVIORptWizardTemplateSaveGetList = New paaDORDAVIORptWizardTemplateSaveGetListDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList)
            Me.tableaaDORDAVIORptAttributeCalsavo = New aaDORDAVIORptAttributeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORptAttributeCalsavo)
            Me.tableaaDORDAVIORptUserRptProcSetting = New aaDORDAVIORptUserRptProcSettingDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORptUserRptProcSetting)
            Me.tableRepQuery = New RepQueryDataTable()
            MyBase.Tables.Add(Me.tableRepQuery)
            Me.tableaaDORDAVIORptQueryCalsavo = New aaDORDAVIORptQueryCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORptQueryCalsavo)
            Me.tabletmpBloombergDataHst = New tmpBloombergDataHstDataTable()
            MyBase.Tables.Add(Me.tabletmpBloombergDataHst)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_ReportWizardTree() As Boolean
            ' Each ShouldSerialize function here returns False, which tells property-based
            ' serializers to skip the matching table property. The table contents go out through
            ' the DataSet's own XML and binary paths instead.
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptAttributeTypeCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIORptWizardTemplateSaveGetList() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptAttributeCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptUserRptProcSetting() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeRepQuery() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptQueryCalsavo() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializetmpBloombergDataHst() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals trigger a rebind. After RepQuery is removed, InitVars finds no table
            ' by that name and sets tableRepQuery to Nothing, so the RepQuery property stops
            ' returning a detached table. Adds are ignored, so a table added later appears in the
            ' fields only after the next InitVars.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Named in the class's XmlSchemaProviderAttribute. It describes this type to
            ' XmlSerializer as a sequence holding one any element in the DataSet namespace, and it
            ' registers the full schema in xs. A fresh instance supplies that schema without
            ' touching the caller's data.
            Dim ds As dsClReportWizard = New dsClReportWizard()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' The schema is built from the fresh instance's tables, so it always reflects the
            ' InitClass layout.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema for the same target namespace may already be in the set, for example from
            ' an earlier call. Each such schema is serialized and compared with this one byte by
            ' byte to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This schema is written once into s1 and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so bytes left over
                        ' from a longer earlier candidate cannot pollute the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, and only equal-length outputs are read byte
                        ' by byte. For example, a 1200-byte s1 against an 1180-byte candidate is
                        ' skipped without any reads.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams have the same length and advance together, so the loop
                            ' stops at the first differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The type is then
                            ' returned without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists or none matched exactly. The same
            ' any-based complex type is returned in both outcomes.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Creates the table under its fixed name and builds its columns in InitClass, inside
            ''' an initialization block.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_ReportWizardTree"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are set only where the source differed
                ' from its DataSet. Otherwise the table inherits them from the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal.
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
                ' Binary deserialization constructor. The base restores the columns and rows, and
                ' InitVars then binds the column fields, which lets the DataSet's binary path call
                ' InitVars(False).
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Column accessors return fields bound by InitVars, so after a rebuild they
                    ' refer to the current DataColumn objects.
                    Return Me.columnAWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Title
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IconColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Icon
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_ToolTipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_ToolTip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AW_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AW_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equal to Rows.Count, so deleted rows that have not yet been accepted are
                    ' still counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
                Get
                    ' Casts the row at index to the typed row. An index outside 0 to Count-1 makes
                    ' the Rows indexer throw IndexOutOfRangeException.
                    Return CType(Me.Rows(index),_ReportWizardTreeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
