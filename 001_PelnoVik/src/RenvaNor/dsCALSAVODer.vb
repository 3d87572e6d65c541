' Holds ten strongly typed tables in one DataSet and keeps a private field for each table pointing
' at the matching entry in the base Tables collection. The public constructor builds the tables
' from scratch through InitClass. The serialization constructor and ReadXmlSerializable rebuild
' them from a stored schema and data instead. InitVars re-binds every cached field by table name
' after any path that replaces the tables, and SchemaChanged calls it again whenever a table or
' relation is removed, so the typed properties never keep pointing at a table that has left the
' collection. GetTypedDataSetSchema supplies the XML schema type for XML serialization.
Option Strict Off
Option Explicit On

Namespace RenvaNor
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVODer"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each of these table fields is assigned either in InitClass or in InitVars. After
    ''' deserialization a field stays Nothing when the stored schema had no table of that name, so
    ''' callers of the typed properties must allow for Nothing.
    ''' </summary>
    Private tableaaDerTypeCalsavo As aaDerTypeCalsavoDataTable
    
    Private tableaaDerCurHedgeRatioCalsavo As aaDerCurHedgeRatioCalsavoDataTable
    
    ''' <summary>
    ''' Like its neighbours, this field is looked up by the exact string "aaDORDAVIOFwdCurveHst" in
    ''' InitVars, so renaming the table without updating that lookup would leave the field Nothing.
    ''' </summary>
    Private tableaaDORDAVIOFwdCurveHst As aaDORDAVIOFwdCurveHstDataTable
    
    Private tablepvaaDerSecurityPDFSelect As pvaaDerSecurityPDFSelectDataTable
    
    Private tableaaDerAttributeCodeCalsavo As aaDerAttributeCodeCalsavoDataTable
    
    Private tableaaDerAttributeCalsavo As aaDerAttributeCalsavoDataTable
    
    Private tableaaDerUnderlyingCalsavo As aaDerUnderlyingCalsavoDataTable
    
    Private tableaaDerCouponEventMngtCalsavo As aaDerCouponEventMngtCalsavoDataTable
    
    Private tableaaDerEventMngtCalsavo As aaDerEventMngtCalsavoDataTable
    
    Private tableaaDerSecurityPdf As aaDerSecurityPdfDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, which InitClass sets again. This value is what the overriding
    ''' SchemaSerializationMode property reports when the DataSet is serialized.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Construction is wrapped in BeginInit and EndInit so the ten tables added by InitClass
        ' are set up as one batch before the DataSet is considered initialised.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added every table. Setup therefore
        ' never triggers SchemaChanged, and from here on any removal re-runs InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to rebuild the schema itself, leaving
        ' schema reconstruction and data loading to the steps below.
        MyBase.New(info, context, false)
        ' When the payload is in binary form, the base has already restored the tables.
        ' InitVars(false) only re-binds the cached fields to them, without calling each table's
        ' own InitVars, then attaches the handlers and returns early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The stored schema string is read before the mode is known because both the IncludeSchema
        ' branch and the other branch need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is first loaded into a throwaway plain DataSet. Each
        ' known table found there is then wrapped in its typed class, so this instance ends up
        ' with typed tables rather than plain ones.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is optional: if the stored schema lacks "aaDerTypeCalsavo", nothing is
            ' added and the matching field will be Nothing after InitVars. The same check repeats
            ' for the other nine names.
            If (Not (ds.Tables("aaDerTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerTypeCalsavoDataTable(ds.Tables("aaDerTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerCurHedgeRatioCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerCurHedgeRatioCalsavoDataTable(ds.Tables("aaDerCurHedgeRatioCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFwdCurveHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFwdCurveHstDataTable(ds.Tables("aaDORDAVIOFwdCurveHst")))
            End If
            If (Not (ds.Tables("pvaaDerSecurityPDFSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvaaDerSecurityPDFSelectDataTable(ds.Tables("pvaaDerSecurityPDFSelect")))
            End If
            If (Not (ds.Tables("aaDerAttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerAttributeCodeCalsavoDataTable(ds.Tables("aaDerAttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerAttributeCalsavoDataTable(ds.Tables("aaDerAttributeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerUnderlyingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerUnderlyingCalsavoDataTable(ds.Tables("aaDerUnderlyingCalsavo")))
            End If
            If (Not (ds.Tables("aaDerCouponEventMngtCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerCouponEventMngtCalsavoDataTable(ds.Tables("aaDerCouponEventMngtCalsavo")))
            End If
            If (Not (ds.Tables("aaDerEventMngtCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerEventMngtCalsavoDataTable(ds.Tables("aaDerEventMngtCalsavo")))
            End If
            If (Not (ds.Tables("aaDerSecurityPdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerSecurityPdfDataTable(ds.Tables("aaDerSecurityPdf")))
            End If
            ' The DataSet-level settings are copied before Merge so the merge runs under the same
            ' name, namespace, locale, case rule and constraint setting as the stored schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add pulls in any table or
            ' column from the stored schema that the typed tables above did not already supply.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-binds the typed fields to the tables just added, including calling each table's
            ' own InitVars.
            Me.InitVars
        Else
            ' Outside IncludeSchema mode, the schema string is read straight into this instance
            ' instead of going through the temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists in every branch that reaches here, so
        ' the rows have tables and columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last here as well, so the table additions during
        ' reconstruction never call SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerTypeCalsavo() As aaDerTypeCalsavoDataTable
        Get
            ' Returns the cached field rather than searching Tables by name. This stays current
            ' only because InitVars runs after every rebuild and after every removal.
            Return Me.tableaaDerTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerCurHedgeRatioCalsavo() As aaDerCurHedgeRatioCalsavoDataTable
        Get
            ' Same pattern: the returned table is whatever InitVars last bound, and may be Nothing
            ' after a deserialization whose schema omitted it.
            Return Me.tableaaDerCurHedgeRatioCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFwdCurveHst() As aaDORDAVIOFwdCurveHstDataTable
        Get
            ' Returns the cached table for "aaDORDAVIOFwdCurveHst", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDORDAVIOFwdCurveHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvaaDerSecurityPDFSelect() As pvaaDerSecurityPDFSelectDataTable
        Get
            ' Returns the cached table for "pvaaDerSecurityPDFSelect", bound by InitClass or
            ' InitVars.
            Return Me.tablepvaaDerSecurityPDFSelect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerAttributeCodeCalsavo() As aaDerAttributeCodeCalsavoDataTable
        Get
            ' Returns the cached table for "aaDerAttributeCodeCalsavo", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDerAttributeCodeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerAttributeCalsavo() As aaDerAttributeCalsavoDataTable
        Get
            ' Returns the cached table for "aaDerAttributeCalsavo", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDerAttributeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerUnderlyingCalsavo() As aaDerUnderlyingCalsavoDataTable
        Get
            ' Returns the cached table for "aaDerUnderlyingCalsavo", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDerUnderlyingCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerCouponEventMngtCalsavo() As aaDerCouponEventMngtCalsavoDataTable
        Get
            ' Returns the cached table for "aaDerCouponEventMngtCalsavo", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDerCouponEventMngtCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerEventMngtCalsavo() As aaDerEventMngtCalsavoDataTable
        Get
            ' Returns the cached table for "aaDerEventMngtCalsavo", bound by InitClass or
            ' InitVars.
            Return Me.tableaaDerEventMngtCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerSecurityPdf() As aaDerSecurityPdfDataTable
        Get
            ' Returns the cached table for "aaDerSecurityPdf", bound by InitClass or InitVars.
            Return Me.tableaaDerSecurityPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the private field instead of the base implementation, so the value set here or
            ' copied in Clone is what serialization sees.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Only stores the value. Nothing else in this class reacts to the change at the moment
            ' it is made.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Re-declared only to carry the Hidden designer attribute. It hands back the same base
            ' collection that InitVars searches by name.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Likewise returns the base relation collection unchanged. Removing a relation through
            ' it still triggers SchemaChanged, because the handler is attached to this collection.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the full typed schema through the same InitClass path as the public
        ' constructor, inside an init batch.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this type. InitVars then points
        ' the clone's fields at the clone's own tables, so its typed properties do not refer to
        ' tables of the original.
        Dim cln As dsCALSAVODer = CType(MyBase.Clone,dsCALSAVODer)
        cln.InitVars
        ' The mode lives in a private field of this class, so it is copied explicitly to carry a
        ' non-default setting over to the clone.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing out the Tables collection. The tables
        ' are instead recreated by InitClass whenever an instance is constructed.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise not written out by the designer. InitClass adds no relations, so
        ' nothing is lost by this.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode here is read from the incoming XML rather than from this instance's own
        ' setting, so the shape of the input decides which branch runs.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables first. Without it, adding tables with the same names
            ' below would collide with the ones created by InitClass.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and rows, is read into a plain DataSet. The typed tables are
            ' then built from its tables by name, as in the serialization constructor.
            ds.ReadXml(reader)
            ' Missing tables are skipped, leaving their fields Nothing once InitVars runs at the
            ' end.
            If (Not (ds.Tables("aaDerTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerTypeCalsavoDataTable(ds.Tables("aaDerTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerCurHedgeRatioCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerCurHedgeRatioCalsavoDataTable(ds.Tables("aaDerCurHedgeRatioCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFwdCurveHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFwdCurveHstDataTable(ds.Tables("aaDORDAVIOFwdCurveHst")))
            End If
            If (Not (ds.Tables("pvaaDerSecurityPDFSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvaaDerSecurityPDFSelectDataTable(ds.Tables("pvaaDerSecurityPDFSelect")))
            End If
            If (Not (ds.Tables("aaDerAttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerAttributeCodeCalsavoDataTable(ds.Tables("aaDerAttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerAttributeCalsavoDataTable(ds.Tables("aaDerAttributeCalsavo")))
            End If
            If (Not (ds.Tables("aaDerUnderlyingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerUnderlyingCalsavoDataTable(ds.Tables("aaDerUnderlyingCalsavo")))
            End If
            If (Not (ds.Tables("aaDerCouponEventMngtCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerCouponEventMngtCalsavoDataTable(ds.Tables("aaDerCouponEventMngtCalsavo")))
            End If
            If (Not (ds.Tables("aaDerEventMngtCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerEventMngtCalsavoDataTable(ds.Tables("aaDerEventMngtCalsavo")))
            End If
            If (Not (ds.Tables("aaDerSecurityPdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDerSecurityPdfDataTable(ds.Tables("aaDerSecurityPdf")))
            End If
            ' Copied before Merge so that locale, case sensitivity and constraint checking match
            ' the incoming data while the rows are merged.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings the rows in, and MissingSchemaAction.Add keeps any extra tables or
            ' columns present in the XML.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed tables, and
            ' InitVars then refreshes the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into a memory stream and parsed back into an XmlSchema object. The
        ' stream must be rewound to position 0 first, or the read would start at the end and find
        ' nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always re-binds the fields and also runs each table's own
        ' InitVars.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by table name: if no table named "aaDerTypeCalsavo" exists, the field
        ' becomes Nothing and the nested check below skips the per-table InitVars.
        Me.tableaaDerTypeCalsavo = CType(MyBase.Tables("aaDerTypeCalsavo"),aaDerTypeCalsavoDataTable)
        ' initTable is False only on the binary deserialization path, where only the cached fields
        ' are refreshed and the tables' own InitVars are not called.
        If (initTable = true) Then
            If (Not (Me.tableaaDerTypeCalsavo) Is Nothing) Then
                Me.tableaaDerTypeCalsavo.InitVars
            End If
        End If
        ' The same name lookup and guarded per-table InitVars repeat for each of the remaining
        ' nine tables. Every table is handled independently, so one missing table does not stop
        ' the rest from binding.
        Me.tableaaDerCurHedgeRatioCalsavo = CType(MyBase.Tables("aaDerCurHedgeRatioCalsavo"),aaDerCurHedgeRatioCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerCurHedgeRatioCalsavo) Is Nothing) Then
                Me.tableaaDerCurHedgeRatioCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFwdCurveHst = CType(MyBase.Tables("aaDORDAVIOFwdCurveHst"),aaDORDAVIOFwdCurveHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFwdCurveHst) Is Nothing) Then
                Me.tableaaDORDAVIOFwdCurveHst.InitVars
            End If
        End If
        Me.tablepvaaDerSecurityPDFSelect = CType(MyBase.Tables("pvaaDerSecurityPDFSelect"),pvaaDerSecurityPDFSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvaaDerSecurityPDFSelect) Is Nothing) Then
                Me.tablepvaaDerSecurityPDFSelect.InitVars
            End If
        End If
        Me.tableaaDerAttributeCodeCalsavo = CType(MyBase.Tables("aaDerAttributeCodeCalsavo"),aaDerAttributeCodeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerAttributeCodeCalsavo) Is Nothing) Then
                Me.tableaaDerAttributeCodeCalsavo.InitVars
            End If
        End If
        Me.tableaaDerAttributeCalsavo = CType(MyBase.Tables("aaDerAttributeCalsavo"),aaDerAttributeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerAttributeCalsavo) Is Nothing) Then
                Me.tableaaDerAttributeCalsavo.InitVars
            End If
        End If
        Me.tableaaDerUnderlyingCalsavo = CType(MyBase.Tables("aaDerUnderlyingCalsavo"),aaDerUnderlyingCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerUnderlyingCalsavo) Is Nothing) Then
                Me.tableaaDerUnderlyingCalsavo.InitVars
            End If
        End If
        Me.tableaaDerCouponEventMngtCalsavo = CType(MyBase.Tables("aaDerCouponEventMngtCalsavo"),aaDerCouponEventMngtCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerCouponEventMngtCalsavo) Is Nothing) Then
                Me.tableaaDerCouponEventMngtCalsavo.InitVars
            End If
        End If
        Me.tableaaDerEventMngtCalsavo = CType(MyBase.Tables("aaDerEventMngtCalsavo"),aaDerEventMngtCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerEventMngtCalsavo) Is Nothing) Then
                Me.tableaaDerEventMngtCalsavo.InitVars
            End If
        End If
        ' This is the last of the ten bindings. It follows the same rule: the field is Nothing
        ' when the name is absent, and per-table InitVars runs only when initTable is True.
        Me.tableaaDerSecurityPdf = CType(MyBase.Tables("aaDerSecurityPdf"),aaDerSecurityPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerSecurityPdf) Is Nothing) Then
                Me.tableaaDerSecurityPdf.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These DataSet-level names feed the XML schema that GetSchemaSerializable writes, so
        ' changing them changes the schema target namespace used in GetTypedDataSetSchema.
        Me.DataSetName = "dsCALSAVODer"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVODer.xsd"
        ' Constraints are enforced from the start. Deserialization paths later overwrite this with
        ' the stored value.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created and then added to the base collection in a fixed order. That order
        ' is the order in which the tables appear in Tables and in the written schema.
        Me.tableaaDerTypeCalsavo = New aaDerTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerTypeCalsavo)
        Me.tableaaDerCurHedgeRatioCalsavo = New aaDerCurHedgeRatioCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerCurHedgeRatioCalsavo)
        Me.tableaaDORDAVIOFwdCurveHst = New aaDORDAVIOFwdCurveHstDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFwdCurveHst)
        Me.tablepvaaDerSecurityPDFSelect = New pvaaDerSecurityPDFSelectDataTable()
        MyBase.Tables.Add(Me.tablepvaaDerSecurityPDFSelect)
        Me.tableaaDerAttributeCodeCalsavo = New aaDerAttributeCodeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerAttributeCodeCalsavo)
        Me.tableaaDerAttributeCalsavo = New aaDerAttributeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerAttributeCalsavo)
        Me.tableaaDerUnderlyingCalsavo = New aaDerUnderlyingCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerUnderlyingCalsavo)
        Me.tableaaDerCouponEventMngtCalsavo = New aaDerCouponEventMngtCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerCouponEventMngtCalsavo)
        Me.tableaaDerEventMngtCalsavo = New aaDerEventMngtCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDerEventMngtCalsavo)
        ' The tenth table is added last. SchemaChanged is not yet attached during this method, so
        ' these additions trigger nothing.
        Me.tableaaDerSecurityPdf = New aaDerSecurityPdfDataTable()
        MyBase.Tables.Add(Me.tableaaDerSecurityPdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerTypeCalsavo() As Boolean
        ' Returning False stops the designer from serializing this table as a separate property.
        ' The same holds for each ShouldSerialize function below, because the tables are rebuilt
        ' by InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerCurHedgeRatioCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerCurHedgeRatioCalsavo as a
        ' property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFwdCurveHst() As Boolean
        ' Returns False, so the designer does not serialize aaDORDAVIOFwdCurveHst as a property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvaaDerSecurityPDFSelect() As Boolean
        ' Returns False, so the designer does not serialize pvaaDerSecurityPDFSelect as a
        ' property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerAttributeCodeCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerAttributeCodeCalsavo as a
        ' property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerAttributeCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerAttributeCalsavo as a property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerUnderlyingCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerUnderlyingCalsavo as a property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerCouponEventMngtCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerCouponEventMngtCalsavo as a
        ' property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerEventMngtCalsavo() As Boolean
        ' Returns False, so the designer does not serialize aaDerEventMngtCalsavo as a property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerSecurityPdf() As Boolean
        ' Returns False, so the designer does not serialize aaDerSecurityPdf as a property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals re-bind the fields, so a removed table's field becomes Nothing. A table
        ' added later under one of the ten names is not picked up until InitVars runs again, for
        ' example on the next removal or Clone.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain the namespace and the full schema. Each call
        ' therefore builds all ten tables once.
        Dim ds As dsCALSAVODer = New dsCALSAVODer()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is a sequence holding a single xs:any element limited to this
        ' DataSet's namespace, so the actual content is described by the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already has schemas under the same target namespace, each one is compared byte
        ' for byte with this schema, so an identical copy is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for each candidate schema, so it is truncated to zero before
                    ' writing; otherwise bytes from the previous candidate would remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths mean the schemas differ, so the byte loop runs only for
                    ' equal-length streams and both streams are rewound first.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' AndAlso reads one byte from s1 and then one from s2 on each pass. For
                        ' two 10-byte streams that first differ at the fifth byte, the loop stops
                        ' with s1 at position 5, not 10, so no match is reported.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The existing schema is
                        ' reused, and the type is returned without adding anything to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema with this target namespace exists or none matched byte for byte,
        ' so this schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerTypeCalsavoRow)
        
        ''' <summary>
        ''' The table's constructor sets up its columns inside an init batch, the same way the
        ''' DataSet does for its tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass. It must equal the string the DataSet uses in
            ' InitVars and in deserialization, or the cached field would not be found by name.
            Me.TableName = "aaDerTypeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
