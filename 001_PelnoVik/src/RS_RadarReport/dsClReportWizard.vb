' Defines a DataSet subclass that holds eight typed tables, plus the typed table class for the
' `_ReportWizardTree` table with its six columns. The public constructor builds every table
' through `InitClass`. The deserialization constructor, `ReadXmlSerializable` and `Clone` instead
' rebuild or copy tables and then call `InitVars`, which rebinds the private table fields to
' whatever `MyBase.Tables` holds under each name. `SchemaChanged` repeats that rebinding whenever
' a table or relation is removed, so the typed properties never keep pointing at a detached table.
' `GetSchemaSerializable` and the shared `GetTypedDataSetSchema` expose the XML schema, the latter
' adding it to a schema set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_RadarReport
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsClReportWizard"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each of the eight table fields caches the typed table of the same name held in
        ''' `MyBase.Tables`. `InitVars` keeps them in step, and any of them is Nothing when no table
        ''' of that name is in the collection.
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
        ''' Starts as IncludeSchema and is set to that again by `InitClass`. `Clone` copies it
        ''' explicitly, since it is a plain field outside the schema that the base class copies.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Between `BeginInit` and `EndInit`, `InitClass` creates all eight typed tables and
            ' adds them to the collection in a fixed order.
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One delegate serves both collections, so a removal from either `Tables` or
            ' `Relations` leads to the same `InitVars` rebinding.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passes false so the base constructor does not rebuild the schema itself; the
            ' branches below rebuild it from the serialized form.
            MyBase.New(info, context, false)
            ' In binary form `InitVars(false)` only binds the fields to the tables present in the
            ' collection, without calling each table's own `InitVars`, and the method returns
            ' before the XML schema path below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The `XmlSchema` entry holds the schema as text. The code reads it with `GetValue`,
            ' which throws a `SerializationException` when the entry is absent.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is first loaded into a throwaway DataSet, so that each
            ' table can be rebuilt as its typed class rather than as a plain DataTable.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' A table is added only when the schema contains a table of exactly that name. A
                ' schema holding three of the eight names yields three typed tables, and the
                ' fields for the other five end up Nothing after `InitVars`.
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
                ' The set-level settings are copied before `Merge`, so the merged constraints are
                ' checked under the same `EnforceConstraints`, case sensitivity and locale that
                ' the schema declared.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The typed tables above were created through the copy constructor, which copies
                ' only table-level settings. This `Merge`, with preserveChanges false and
                ' `MissingSchemaAction.Add`, brings in their columns and constraints from `ds`.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Rebinds the fields to the typed tables just added and calls each table's
                ' `InitVars`.
                Me.InitVars
            Else
                ' With ExcludeSchema the schema text is read straight into this instance.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows into the tables built above, so it must come after the
            ' schema has been set up.
            Me.GetSerializationData(info, context)
            ' The handlers are attached only at the end, so the table additions made above raise
            ' no `SchemaChanged` calls.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _ReportWizardTree() As _ReportWizardTreeDataTable
            Get
                ' Returns the cached field, not a lookup in `Tables`. After the table is removed
                ' this gives Nothing once `SchemaChanged` has rebound the fields.
                Return Me.table_ReportWizardTree
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptAttributeTypeCalsavo() As aaDORDAVIORptAttributeTypeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptAttributeTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIORptWizardTemplateSaveGetList() As paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Get
                Return Me.tablepaaDORDAVIORptWizardTemplateSaveGetList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptAttributeCalsavo() As aaDORDAVIORptAttributeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptAttributeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptUserRptProcSetting() As aaDORDAVIORptUserRptProcSettingDataTable
            Get
                Return Me.tableaaDORDAVIORptUserRptProcSetting
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property RepQuery() As RepQueryDataTable
            Get
                ' Like the other table properties, this is hidden from the property grid and
                ' serialized by content, so designers treat the table's contents rather than the
                ' reference.
                Return Me.tableRepQuery
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIORptQueryCalsavo() As aaDORDAVIORptQueryCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIORptQueryCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property tmpBloombergDataHst() As tmpBloombergDataHstDataTable
            Get
                Return Me.tabletmpBloombergDataHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                ' Overrides the base property with the local field, so `InitClass`, `Clone` and
                ' callers all read and write the same value.
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                ' `Shadows` only changes designer visibility to Hidden; the same base collection
                ' is returned.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                ' Returns the base relations collection unchanged. `InitClass` adds no relations,
                ' so it starts empty.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Rebuilds the default eight tables by the same `BeginInit`/`InitClass`/`EndInit`
            ' sequence as the public constructor.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' The base `Clone` copies the schema but not the contents into a new instance of this
            ' class. `InitVars` then rebinds the clone's fields to the tables in its own
            ' collection.
            Dim cln As dsClReportWizard = CType(MyBase.Clone,dsClReportWizard)
            cln.InitVars
            ' The serialization mode lives in a private field, so it must be copied by hand or the
            ' clone would keep whatever its own construction set.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning false tells designer serialization not to write the `Tables` collection;
            ' the typed tables are recreated by `InitClass` instead.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' `DetermineSchemaSerializationMode` inspects the XML to tell whether it carries an
            ' inline schema.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' `Reset` empties the collection first. Otherwise adding a second table named like
                ' one from `InitClass` would throw a `DuplicateNameException`.
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' The whole XML, schema and rows, is read into the throwaway set. The rows then
                ' reach this instance through the `Merge` below.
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
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Adds the columns, constraints and rows from `ds` into the typed tables, which
                ' were created with table-level settings only.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema the XML is read against the tables already present, and
                ' `InitVars` then rebinds the fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' The schema is written to memory and read back to obtain an `XmlSchema` object rather
            ' than text.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream after writing; reading from the end position would find no schema
            ' to parse.
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The parameterless form always rebinds the fields and also calls each found table's
            ' `InitVars`.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looks the table up by its fixed name, so a renamed table is not found and the field
            ' becomes Nothing. A table of that name that is not of the typed class makes the
            ' `CType` throw an `InvalidCastException`.
            Me.table_ReportWizardTree = CType(MyBase.Tables("_ReportWizardTree"),_ReportWizardTreeDataTable)
            ' `initTable` is false only on the binary deserialization path, where just the field
            ' binding is done.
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
            ' Same lookup, cast and optional table `InitVars` as the tables above; the null check
            ' skips tables absent from the collection.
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
            ' The last of the eight bindings. Each binding is independent, so one missing table
            ' does not stop the others from being bound.
            Me.tabletmpBloombergDataHst = CType(MyBase.Tables("tmpBloombergDataHst"),tmpBloombergDataHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tabletmpBloombergDataHst) Is Nothing) Then
                    Me.tabletmpBloombergDataHst.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Sets the set-level name, prefix and XML namespace that `WriteXmlSchema` and
            ' `GetTypedDataSetSchema` later emit.
            Me.DataSetName = "dsClReportWizard"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsClReportWizard.xsd"
            ' With constraints enforced, rows that break a table's keys or column rules are
            ' rejected as they are added.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is created and then added at once, so its field and the collection hold
            ' the same instance. The order fixes the indexes: `_ReportWizardTree` is `Tables(0)`
            ' and the last table added is `Tables(7)`.
            Me.table_ReportWizardTree = New _ReportWizardTreeDataTable()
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_ReportWizardTree() As Boolean
            ' These private `ShouldSerialize` methods follow the component model naming pattern.
            ' Each returns false, so none of the eight table properties is written by designer
            ' serialization.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptAttributeTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIORptWizardTemplateSaveGetList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptAttributeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptUserRptProcSetting() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeRepQuery() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORptQueryCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializetmpBloombergDataHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals trigger rebinding. After a table is removed, the `InitVars` lookup for
            ' its name returns Nothing, so for example the `RepQuery` property then gives Nothing;
            ' additions leave the fields as they were.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built only to read its namespace and schema, so this shared
            ' method never touches the caller's data.
            Dim ds As dsClReportWizard = New dsClReportWizard()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The returned complex type is a sequence with one wildcard element restricted to the
            ' set's namespace, leaving the actual table layout to the schema added to `xs`.
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for this target namespace, each one is compared
            ' with this set's schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' `s1` holds this set's serialized schema once; `s2` is cleared with
                    ' `SetLength(0)` and refilled for each candidate in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of different serialized length are skipped at once. For equal
                        ' lengths, say 4000 bytes each, both streams are rewound and compared from
                        ' byte 0.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops when `s1` reaches
                            ' its end or a pair differs. Both reads advance, so the two positions
                            ' stay equal throughout.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If the comparison ran to the end of `s1`, the schema counts as
                            ' already present and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate passed the comparison, so this
            ' set's schema is added to `xs` here.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Six column fields, each exposed read-only through a matching `...Column` property,
            ''' so callers can refer to the columns without using name strings.
            ''' </summary>
            Private columnAWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_Title As Global.System.Data.DataColumn
            
            Private columnAWT_Icon As Global.System.Data.DataColumn
            
            Private columnAWT_ToolTip As Global.System.Data.DataColumn
            
            Private columnAWT_AWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_AW_ID As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Gives the fixed name that the data set's `InitVars` and the deserialization
                ' paths look up; a different name here would leave the data set's field Nothing.
                Me.TableName = "_ReportWizardTree"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copy constructor used when rebuilding from a deserialized schema. It reads
                ' `table.DataSet`, so the source table must belong to a DataSet, and it copies
                ' neither columns nor rows.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning set's values; otherwise the new table keeps following whatever set it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. A table in "de-DE" inside an
                ' "en-US" set keeps "de-DE", while matching names leave the locale unset here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and `MinimumCapacity` are copied unconditionally, since they have no
                ' set-level counterpart to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' After the base restores the table from serialization info, `InitVars` binds the
                ' column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column field; the six column properties are all plain
                    ' reads of their fields.
                    Return Me.columnAWT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Title
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IconColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Icon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_ToolTipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_ToolTip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AWT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AW_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AW_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in `Rows`, including rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
                Get
                    ' Indexes into `Rows` and casts to the typed row, so an index outside 0 to
                    ' Count-1 throws as `Rows` does.
                    Return CType(Me.Rows(index),_ReportWizardTreeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one handler delegate type, so a single handler method can
            ''' serve any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanging As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanged As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleting As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleted As _ReportWizardTreeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
