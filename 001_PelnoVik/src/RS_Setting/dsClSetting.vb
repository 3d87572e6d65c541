' A typed DataSet that holds twelve named tables, each kept in a private field and returned by a
' read-only property of its own class. The public constructor builds the schema through InitClass
' between BeginInit and EndInit. Then it hooks SchemaChanged to changes in both the table and
' relation collections. The deserialization constructor and ReadXmlSerializable first read the
' incoming schema or XML into a scratch DataSet. They wrap each table they recognize in its typed
' class, copy the dataset-level settings, merge the scratch set in, and then call InitVars.
' InitVars must run after anything that replaces or removes tables, so that each field points at
' the table now in the collection; SchemaChanged does this whenever a table or relation is
' removed.
Imports System.Runtime.Serialization

Namespace RS_Setting
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClSetting"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClSetting
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The twelve table fields cache the typed tables held in MyBase.Tables. InitClass assigns them
    ''' directly, and InitVars later re-binds them by looking each table up by name. After
    ''' deserialization, a field is Nothing when the incoming schema had no table of that name, and
    ''' so is the property that returns it.
    ''' </summary>
    Private tableaaDORDAVIOFundGrpCalsavo As aaDORDAVIOFundGrpCalsavoDataTable
    
    Private tableBoAAAUPricingField As BoAAAUPricingFieldDataTable
    
    Private tablesp_GetWeekDays As sp_GetWeekDaysDataTable
    
    Private tablesp_GetWeekDaysCash As sp_GetWeekDaysCashDataTable
    
    Private table_aaDORDAVIOCycleCalsavo As _aaDORDAVIOCycleCalsavoDataTable
    
    Private tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet As p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable
    
    Private table_SettingCategory As _SettingCategoryDataTable
    
    Private table_SettingOption As _SettingOptionDataTable
    
    Private table_Setting As _SettingDataTable
    
    Private tablesp_GetWorkDay As sp_GetWorkDayDataTable
    
    Private tablefn_CheckGenWrapFeeDate As fn_CheckGenWrapFeeDateDataTable
    
    Private tablesp_GetUPWeekDays As sp_GetUPWeekDaysDataTable
    
    ''' <summary>
    ''' Kept in this class rather than in the base, and starts as IncludeSchema. InitClass sets it
    ''' again, Clone copies it across, and the serialization paths compare against IncludeSchema to
    ''' choose between wrapping tables in their typed classes and reading the schema directly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the table additions made by InitClass
        ' are treated as one initialization rather than as separate edits.
        Me.BeginInit
        Me.InitClass
        ' A single handler serves both collections. It is attached only after InitClass, so the
        ' twelve initial Adds never reach it; SchemaChanged ignores adds in any case.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the schema, leaving this
        ' constructor to decide how tables are created from the serialized payload.
        MyBase.New(info, context, false)
        ' For a binary payload this constructor reads no schema or rows itself. InitVars(False)
        ' only re-binds the fields, skipping each table's own InitVars, and then the handlers are
        ' attached before returning early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For the XML form the schema travels as a string stored under the key "XmlSchema". It is
        ' read here before the mode check because both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' When the schema is included, it is parsed into a scratch DataSet first, so each table
        ' can be wrapped in its typed class before anything is added to this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table is wrapped only if the incoming schema contains it. For example, if
            ' the schema lacks "_SettingOption", no table is added, and after InitVars both
            ' table_SettingOption and the _SettingOption property are Nothing.
            If (Not (ds.Tables("aaDORDAVIOFundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpCalsavoDataTable(ds.Tables("aaDORDAVIOFundGrpCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAUPricingField")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingFieldDataTable(ds.Tables("BoAAAUPricingField")))
            End If
            If (Not (ds.Tables("sp_GetWeekDays")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWeekDaysDataTable(ds.Tables("sp_GetWeekDays")))
            End If
            If (Not (ds.Tables("sp_GetWeekDaysCash")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWeekDaysCashDataTable(ds.Tables("sp_GetWeekDaysCash")))
            End If
            If (Not (ds.Tables("_aaDORDAVIOCycleCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _aaDORDAVIOCycleCalsavoDataTable(ds.Tables("_aaDORDAVIOCycleCalsavo")))
            End If
            If (Not (ds.Tables("p_aaDORDAVIOCycleCalsavoDynamicCycleDet")) Is Nothing) Then
                MyBase.Tables.Add(New p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable(ds.Tables("p_aaDORDAVIOCycleCalsavoDynamicCycleDet")))
            End If
            If (Not (ds.Tables("_SettingCategory")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingCategoryDataTable(ds.Tables("_SettingCategory")))
            End If
            If (Not (ds.Tables("_SettingOption")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingOptionDataTable(ds.Tables("_SettingOption")))
            End If
            If (Not (ds.Tables("_Setting")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingDataTable(ds.Tables("_Setting")))
            End If
            If (Not (ds.Tables("sp_GetWorkDay")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWorkDayDataTable(ds.Tables("sp_GetWorkDay")))
            End If
            If (Not (ds.Tables("fn_CheckGenWrapFeeDate")) Is Nothing) Then
                MyBase.Tables.Add(New fn_CheckGenWrapFeeDateDataTable(ds.Tables("fn_CheckGenWrapFeeDate")))
            End If
            If (Not (ds.Tables("sp_GetUPWeekDays")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetUPWeekDaysDataTable(ds.Tables("sp_GetUPWeekDays")))
            End If
            ' Dataset-level settings are copied from the incoming schema before Merge, so the
            ' merged result follows the sender's name, namespace, locale, case sensitivity and
            ' constraint enforcement rather than the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add brings in everything
            ' not already present. A table in the schema whose name is not one of the twelve is
            ' added as a plain, untyped DataTable with no field or property pointing at it.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars both re-binds the fields and calls each present table's
            ' own InitVars, now that the typed tables sit in the collection.
            Me.InitVars
        Else
            ' With the schema excluded, it is read straight into this instance, with no typed
            ' wrapping step and no InitVars call in this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema is in place, because they need the tables and
        ' columns that the branches above created.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table adds made while rebuilding the schema above
        ' do not reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Each typed table property returns the cached field, not a fresh lookup in Tables. It is only
    ''' as current as the last InitVars or InitClass call, and it returns Nothing when the table was
    ''' absent from deserialized input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundGrpCalsavo() As aaDORDAVIOFundGrpCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOFundGrpCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAUPricingField() As BoAAAUPricingFieldDataTable
        Get
            Return Me.tableBoAAAUPricingField
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetWeekDays() As sp_GetWeekDaysDataTable
        Get
            Return Me.tablesp_GetWeekDays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetWeekDaysCash() As sp_GetWeekDaysCashDataTable
        Get
            Return Me.tablesp_GetWeekDaysCash
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _aaDORDAVIOCycleCalsavo() As _aaDORDAVIOCycleCalsavoDataTable
        Get
            Return Me.table_aaDORDAVIOCycleCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p_aaDORDAVIOCycleCalsavoDynamicCycleDet() As p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable
        Get
            Return Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _SettingCategory() As _SettingCategoryDataTable
        Get
            Return Me.table_SettingCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _SettingOption() As _SettingOptionDataTable
        Get
            Return Me.table_SettingOption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Setting() As _SettingDataTable
        Get
            Return Me.table_Setting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetWorkDay() As sp_GetWorkDayDataTable
        Get
            Return Me.tablesp_GetWorkDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fn_CheckGenWrapFeeDate() As fn_CheckGenWrapFeeDateDataTable
        Get
            Return Me.tablefn_CheckGenWrapFeeDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetUPWeekDays() As sp_GetUPWeekDaysDataTable
        Get
            Return Me.tablesp_GetUPWeekDays
        End Get
    End Property
    
    ''' <summary>
    ''' The override keeps the mode in its own field, which lets Clone carry it over and lets
    ''' InitClass reset it to IncludeSchema during schema builds.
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
    ''' Shadows the base Tables only to hide it from designer serialization, and returns the same
    ''' collection. Removing a table through it raises CollectionChanged, which makes SchemaChanged
    ''' re-bind the fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: the base relation collection, hidden from designer serialization. A removal
    ''' here also triggers SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class calls this when a derived instance needs its typed schema. It follows the
    ''' same BeginInit, InitClass and EndInit sequence as the public constructor but attaches no
    ''' handlers.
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
        ' The base Clone returns a new instance of this type with the schema copied. The cast
        ' relies on that.
        Dim cln As dsClSetting = CType(MyBase.Clone,dsClSetting)
        ' Re-binds the clone's fields to the tables in the clone's own collection, looked up by
        ' name, so its properties return its tables rather than those of the source.
        cln.InitVars
        ' The mode is copied by hand because it lives in this class's private field. Without this,
        ' a clone of an ExcludeSchema instance would report the IncludeSchema default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from persisting the Tables and Relations
    ''' contents; InitClass rebuilds the schema instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The read path for XML serialization. It mirrors the XML branch of the deserialization
    ''' constructor, but here the XML carries both schema and data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables InitClass created. Adding the typed tables below while
            ' same-named ones remained would raise DuplicateNameException from the collection's
            ' Add.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch set reads both the inline schema and the rows, so Merge below can copy
            ' data as well as structure into the typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables("aaDORDAVIOFundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpCalsavoDataTable(ds.Tables("aaDORDAVIOFundGrpCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAUPricingField")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingFieldDataTable(ds.Tables("BoAAAUPricingField")))
            End If
            If (Not (ds.Tables("sp_GetWeekDays")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWeekDaysDataTable(ds.Tables("sp_GetWeekDays")))
            End If
            If (Not (ds.Tables("sp_GetWeekDaysCash")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWeekDaysCashDataTable(ds.Tables("sp_GetWeekDaysCash")))
            End If
            If (Not (ds.Tables("_aaDORDAVIOCycleCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _aaDORDAVIOCycleCalsavoDataTable(ds.Tables("_aaDORDAVIOCycleCalsavo")))
            End If
            If (Not (ds.Tables("p_aaDORDAVIOCycleCalsavoDynamicCycleDet")) Is Nothing) Then
                MyBase.Tables.Add(New p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable(ds.Tables("p_aaDORDAVIOCycleCalsavoDynamicCycleDet")))
            End If
            If (Not (ds.Tables("_SettingCategory")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingCategoryDataTable(ds.Tables("_SettingCategory")))
            End If
            If (Not (ds.Tables("_SettingOption")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingOptionDataTable(ds.Tables("_SettingOption")))
            End If
            If (Not (ds.Tables("_Setting")) Is Nothing) Then
                MyBase.Tables.Add(New _SettingDataTable(ds.Tables("_Setting")))
            End If
            If (Not (ds.Tables("sp_GetWorkDay")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetWorkDayDataTable(ds.Tables("sp_GetWorkDay")))
            End If
            If (Not (ds.Tables("fn_CheckGenWrapFeeDate")) Is Nothing) Then
                MyBase.Tables.Add(New fn_CheckGenWrapFeeDateDataTable(ds.Tables("fn_CheckGenWrapFeeDate")))
            End If
            If (Not (ds.Tables("sp_GetUPWeekDays")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetUPWeekDaysDataTable(ds.Tables("sp_GetUPWeekDays")))
            End If
            ' As in the deserialization constructor, the dataset-level settings are taken from the
            ' XML before Merge, so constraint enforcement during the merge follows the incoming
            ' value.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies the scratch set's rows into the typed tables added above, and adds any
            ' unrecognized table as a plain DataTable, for example one named "Extra" in the XML.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing tables. InitVars then
            ' re-binds the fields in case reading changed the collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to an in-memory stream so it can be parsed back as an XmlSchema
        ' object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing. Left at its end position, the reader would find no
        ' content to parse.
        stream.Position = 0
        ' A Nothing validation handler means schema errors raise an exception instead of being
        ' reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Callers that don't pass a flag get the full form, which also runs each table's own
        ' InitVars.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Each field is refreshed by a name lookup in the collection: a missing name gives Nothing.
    ''' CType raises InvalidCastException if a table of that name exists but is not the typed class,
    ''' such as a plain table merged in under a known name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' For example, after Tables.Remove on "aaDORDAVIOFundGrpCalsavo", the lookup returns
        ' Nothing, so the field and its property become Nothing, and the table's own InitVars is
        ' skipped by the check below.
        Me.tableaaDORDAVIOFundGrpCalsavo = CType(MyBase.Tables("aaDORDAVIOFundGrpCalsavo"),aaDORDAVIOFundGrpCalsavoDataTable)
        ' initTable is False only on the binary deserialization path. There, only the references
        ' are refreshed and the tables' own InitVars calls are skipped.
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundGrpCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFundGrpCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAUPricingField = CType(MyBase.Tables("BoAAAUPricingField"),BoAAAUPricingFieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingField) Is Nothing) Then
                Me.tableBoAAAUPricingField.InitVars
            End If
        End If
        Me.tablesp_GetWeekDays = CType(MyBase.Tables("sp_GetWeekDays"),sp_GetWeekDaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetWeekDays) Is Nothing) Then
                Me.tablesp_GetWeekDays.InitVars
            End If
        End If
        Me.tablesp_GetWeekDaysCash = CType(MyBase.Tables("sp_GetWeekDaysCash"),sp_GetWeekDaysCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetWeekDaysCash) Is Nothing) Then
                Me.tablesp_GetWeekDaysCash.InitVars
            End If
        End If
        Me.table_aaDORDAVIOCycleCalsavo = CType(MyBase.Tables("_aaDORDAVIOCycleCalsavo"),_aaDORDAVIOCycleCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_aaDORDAVIOCycleCalsavo) Is Nothing) Then
                Me.table_aaDORDAVIOCycleCalsavo.InitVars
            End If
        End If
        Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet = CType(MyBase.Tables("p_aaDORDAVIOCycleCalsavoDynamicCycleDet"),p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet) Is Nothing) Then
                Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet.InitVars
            End If
        End If
        Me.table_SettingCategory = CType(MyBase.Tables("_SettingCategory"),_SettingCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.table_SettingCategory) Is Nothing) Then
                Me.table_SettingCategory.InitVars
            End If
        End If
        Me.table_SettingOption = CType(MyBase.Tables("_SettingOption"),_SettingOptionDataTable)
        If (initTable = true) Then
            If (Not (Me.table_SettingOption) Is Nothing) Then
                Me.table_SettingOption.InitVars
            End If
        End If
        Me.table_Setting = CType(MyBase.Tables("_Setting"),_SettingDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Setting) Is Nothing) Then
                Me.table_Setting.InitVars
            End If
        End If
        Me.tablesp_GetWorkDay = CType(MyBase.Tables("sp_GetWorkDay"),sp_GetWorkDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetWorkDay) Is Nothing) Then
                Me.tablesp_GetWorkDay.InitVars
            End If
        End If
        Me.tablefn_CheckGenWrapFeeDate = CType(MyBase.Tables("fn_CheckGenWrapFeeDate"),fn_CheckGenWrapFeeDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_CheckGenWrapFeeDate) Is Nothing) Then
                Me.tablefn_CheckGenWrapFeeDate.InitVars
            End If
        End If
        ' The last lookup in this sequence. Its order matches no index in Tables because every
        ' lookup is by name, so tables can sit in any position.
        Me.tablesp_GetUPWeekDays = CType(MyBase.Tables("sp_GetUPWeekDays"),sp_GetUPWeekDaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetUPWeekDays) Is Nothing) Then
                Me.tablesp_GetUPWeekDays.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema from scratch and sets the dataset name, prefix, XML namespace and
    ''' constraint enforcement that XML reads and writes will use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClSetting"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClSetting.xsd"
        ' EnforceConstraints is switched on here. The deserialization paths overwrite it with the
        ' incoming value, so a deserialized instance may have it off.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The add order fixes the index positions in Tables: aaDORDAVIOFundGrpCalsavo is
        ' Tables(0), _Setting is Tables(8), and sp_GetUPWeekDays is Tables(11). Code that indexes
        ' by number depends on this order.
        Me.tableaaDORDAVIOFundGrpCalsavo = New aaDORDAVIOFundGrpCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundGrpCalsavo)
        Me.tableBoAAAUPricingField = New BoAAAUPricingFieldDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingField)
        Me.tablesp_GetWeekDays = New sp_GetWeekDaysDataTable()
        MyBase.Tables.Add(Me.tablesp_GetWeekDays)
        Me.tablesp_GetWeekDaysCash = New sp_GetWeekDaysCashDataTable()
        MyBase.Tables.Add(Me.tablesp_GetWeekDaysCash)
        Me.table_aaDORDAVIOCycleCalsavo = New _aaDORDAVIOCycleCalsavoDataTable()
        MyBase.Tables.Add(Me.table_aaDORDAVIOCycleCalsavo)
        Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet = New p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable()
        MyBase.Tables.Add(Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet)
        Me.table_SettingCategory = New _SettingCategoryDataTable()
        MyBase.Tables.Add(Me.table_SettingCategory)
        Me.table_SettingOption = New _SettingOptionDataTable()
        MyBase.Tables.Add(Me.table_SettingOption)
        Me.table_Setting = New _SettingDataTable()
        MyBase.Tables.Add(Me.table_Setting)
        Me.tablesp_GetWorkDay = New sp_GetWorkDayDataTable()
        MyBase.Tables.Add(Me.tablesp_GetWorkDay)
        Me.tablefn_CheckGenWrapFeeDate = New fn_CheckGenWrapFeeDateDataTable()
        MyBase.Tables.Add(Me.tablefn_CheckGenWrapFeeDate)
        Me.tablesp_GetUPWeekDays = New sp_GetUPWeekDaysDataTable()
        MyBase.Tables.Add(Me.tablesp_GetUPWeekDays)
    End Sub
    
    ''' <summary>
    ''' Follows the ComponentModel ShouldSerialize&lt;Property&gt; pattern. Returning False stops
    ''' designer serialization from persisting the aaDORDAVIOFundGrpCalsavo property, and the
    ''' functions below do the same for each of the other eleven tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundGrpCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAUPricingField() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetWeekDays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetWeekDaysCash() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched by name to the _aaDORDAVIOCycleCalsavo property. Renaming either one without the
    ''' other breaks the pairing the designer relies on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_aaDORDAVIOCycleCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializep_aaDORDAVIOCycleCalsavoDynamicCycleDet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_SettingCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_SettingOption() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Paired with the _Setting property in the same way, and likewise always returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_Setting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetWorkDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefn_CheckGenWrapFeeDate() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The last of the twelve per-table functions, paired with sp_GetUPWeekDays.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetUPWeekDays() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The single handler for both the table and relation collections. It keeps the cached fields
    ''' from pointing at tables that are no longer in the collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a re-bind: adds and refreshes are ignored. For example, removing
        ' "_SettingCategory" sets table_SettingCategory to Nothing, while adding a table named
        ' "_SettingCategory" afterwards leaves the field at Nothing until InitVars is called.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
