' Defines a strongly typed DataSet that holds six named tables, plus the typed table class for the
' first of them with its column accessors. The public constructor builds all six empty tables
' through InitClass. The deserializing constructor and ReadXmlSerializable instead rebuild the
' tables from a serialized schema or XML stream: they wrap each known table name in its typed
' class, merge the content in and then call InitVars. InitVars repoints the private table fields
' at whatever the Tables collection currently holds, and SchemaChanged calls it again whenever a
' table or relation is removed. GetTypedDataSetSchema and GetSchemaSerializable expose the schema
' to XML serialization.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProDevBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProDevBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference into MyBase.Tables for the table named "BoAAAIRSCashFlowTrn"; the five
    ''' fields below follow the same pattern, one per table. Each is set by InitClass or InitVars
    ''' and becomes Nothing when the collection has no table of that name, for example after reading
    ''' a schema that lacks it or after the table is removed.
    ''' </summary>
    Private tableBoAAAIRSCashFlowTrn As BoAAAIRSCashFlowTrnDataTable
    
    Private tablesp_GetMstTrnDistinctByFundStockMasterID As sp_GetMstTrnDistinctByFundStockMasterIDDataTable
    
    Private tablespGenIRSCashFlow As spGenIRSCashFlowDataTable
    
    Private tablesp_AccIntM As sp_AccIntMDataTable
    
    Private tablepDEVLorvoVexPositionTrnSelect As pDEVLorvoVexPositionTrnSelectDataTable
    
    Private tablepGetFWDTrnValCode As pGetFWDTrnValCodeDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property, starting at
    ''' IncludeSchema. Clone copies it explicitly because the base Clone cannot see this private
    ''' field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so that adding the six tables and setting the
        ' DataSet properties is handled as one initialisation.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the table and relation collections. It only reacts to removals,
        ' so the typed fields never keep pointing at a table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema from info itself; the
        ' code below chooses how the schema is restored.
        MyBase.New(info, context, false)
        ' Binary format: the base has already restored the tables as their typed classes, and each
        ' typed table's serialization constructor runs its own InitVars. InitVars(false) therefore
        ' only repoints the DataSet fields, and Return skips the XML path entirely.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML format: the schema arrives as the string entry "XmlSchema". It must be applied
        ' before GetSerializationData runs at the end, so that the rows have tables and columns to
        ' land in.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a throwaway plain DataSet so that each
        ' table can be rebuilt as its typed class instead of a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known name that exists in the scratch schema is wrapped in its typed table; a
            ' name that is absent is skipped, and its field ends up Nothing after InitVars. The
            ' wrapper copies only table-level settings, not columns.
            If (Not (ds.Tables("BoAAAIRSCashFlowTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAIRSCashFlowTrnDataTable(ds.Tables("BoAAAIRSCashFlowTrn")))
            End If
            If (Not (ds.Tables("sp_GetMstTrnDistinctByFundStockMasterID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstTrnDistinctByFundStockMasterIDDataTable(ds.Tables("sp_GetMstTrnDistinctByFundStockMasterID")))
            End If
            If (Not (ds.Tables("spGenIRSCashFlow")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIRSCashFlowDataTable(ds.Tables("spGenIRSCashFlow")))
            End If
            If (Not (ds.Tables("sp_AccIntM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccIntMDataTable(ds.Tables("sp_AccIntM")))
            End If
            If (Not (ds.Tables("pDEVLorvoVexPositionTrnSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pDEVLorvoVexPositionTrnSelectDataTable(ds.Tables("pDEVLorvoVexPositionTrnSelect")))
            End If
            If (Not (ds.Tables("pGetFWDTrnValCode")) Is Nothing) Then
                MyBase.Tables.Add(New pGetFWDTrnValCodeDataTable(ds.Tables("pGetFWDTrnValCode")))
            End If
            ' DataSet-level settings are copied from the scratch set so that this instance matches
            ' what was serialized, including whether constraints are enforced during the merge
            ' that follows.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables were added without columns, so MissingSchemaAction.Add lets Merge
            ' copy the scratch set's columns, constraints and relations into them. preserveChanges
            ' is False, so incoming values win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() passes True, so once the fields are repointed, each table's own InitVars
            ' also runs against the columns that Merge has just added.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is applied directly to this instance, without
            ' a scratch set and without wrapping tables.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from info into the schema that is now in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached only after restoration, as in the public constructor, so the table
        ' adds made while rebuilding never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table and never looks it up again, so it returns Nothing whenever
    ''' InitVars found no table of that name. Browsable(false) hides it in the designer property
    ''' grid, while Content visibility still lets the designer persist its contents. The five
    ''' accessors that follow work the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAIRSCashFlowTrn() As BoAAAIRSCashFlowTrnDataTable
        Get
            Return Me.tableBoAAAIRSCashFlowTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetMstTrnDistinctByFundStockMasterID() As sp_GetMstTrnDistinctByFundStockMasterIDDataTable
        Get
            Return Me.tablesp_GetMstTrnDistinctByFundStockMasterID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGenIRSCashFlow() As spGenIRSCashFlowDataTable
        Get
            Return Me.tablespGenIRSCashFlow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_AccIntM() As sp_AccIntMDataTable
        Get
            Return Me.tablesp_AccIntM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pDEVLorvoVexPositionTrnSelect() As pDEVLorvoVexPositionTrnSelectDataTable
        Get
            Return Me.tablepDEVLorvoVexPositionTrnSelect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetFWDTrnValCode() As pGetFWDTrnValCodeDataTable
        Get
            Return Me.tablepGetFWDTrnValCode
        End Get
    End Property
    
    ''' <summary>
    ''' Reads and writes the private field instead of base state, which is why Clone must copy it by
    ''' hand. Browsable(true) exposes it in the designer.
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
    ''' Shadows the base Tables only to mark it Hidden for designer serialization; it returns the
    ''' same collection object as MyBase.Tables.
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
    ''' Same as Tables: a Hidden designer view over the unchanged base Relations collection.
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
    ''' Rebuilds the six empty typed tables exactly as the public constructor does, for base DataSet
    ''' code that calls this override when it needs a freshly initialised typed instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone produces a DsProDevBo whose typed fields must be repointed at the clone's own
    ''' tables, which cln.InitVars does. Otherwise, the clone's accessors could refer to tables that
    ''' do not belong to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProDevBo = CType(MyBase.Clone,DsProDevBo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops designer serialization from persisting the table collection, because
    ''' InitClass already rebuilds the tables in code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables: relations are not persisted by the designer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Unlike the deserializing constructor, ds.ReadXml here loads schema and rows together, so the
    ''' Merge below brings the data in as well as the columns. Reset runs first so that the existing
    ''' six tables are cleared away; otherwise, adding typed tables with the same names would raise
    ''' a duplicate-name error.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' Each table name present in the incoming XML is wrapped in its typed class; names
            ' missing from the XML are skipped, and their fields become Nothing after InitVars.
            If (Not (ds.Tables("BoAAAIRSCashFlowTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAIRSCashFlowTrnDataTable(ds.Tables("BoAAAIRSCashFlowTrn")))
            End If
            If (Not (ds.Tables("sp_GetMstTrnDistinctByFundStockMasterID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstTrnDistinctByFundStockMasterIDDataTable(ds.Tables("sp_GetMstTrnDistinctByFundStockMasterID")))
            End If
            If (Not (ds.Tables("spGenIRSCashFlow")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIRSCashFlowDataTable(ds.Tables("spGenIRSCashFlow")))
            End If
            If (Not (ds.Tables("sp_AccIntM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccIntMDataTable(ds.Tables("sp_AccIntM")))
            End If
            If (Not (ds.Tables("pDEVLorvoVexPositionTrnSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pDEVLorvoVexPositionTrnSelectDataTable(ds.Tables("pDEVLorvoVexPositionTrnSelect")))
            End If
            If (Not (ds.Tables("pGetFWDTrnValCode")) Is Nothing) Then
                MyBase.Tables.Add(New pGetFWDTrnValCodeDataTable(ds.Tables("pGetFWDTrnValCode")))
            End If
            ' Copies the DataSet-level settings read from the XML before merging, so that
            ' constraint enforcement and case rules match the incoming data.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Adds the missing columns and constraints to the bare typed tables and copies the
            ' rows; incoming values overwrite any existing ones because preserveChanges is False.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed tables, and
            ' InitVars then refreshes the fields and column bindings.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Round-trips the schema through a memory stream: WriteXmlSchema serialises it, and
    ''' XmlSchema.Read parses it back into an object model for XML serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this, the reader would start at the end of the written
        ' schema and find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default form that also asks each present table to rebind its columns, used after schema
    ''' merges and after table removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the DataSet's table fields are repointed, and each table's own
    ''' InitVars is skipped. The binary deserialization path uses this because those tables have
    ''' already run it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The indexer returns Nothing when the name is absent, and CType of Nothing stays Nothing,
        ' so the field is cleared. A table with this name that was a plain DataTable would make
        ' CType throw InvalidCastException.
        Me.tableBoAAAIRSCashFlowTrn = CType(MyBase.Tables("BoAAAIRSCashFlowTrn"),BoAAAIRSCashFlowTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAIRSCashFlowTrn) Is Nothing) Then
                Me.tableBoAAAIRSCashFlowTrn.InitVars
            End If
        End If
        Me.tablesp_GetMstTrnDistinctByFundStockMasterID = CType(MyBase.Tables("sp_GetMstTrnDistinctByFundStockMasterID"),sp_GetMstTrnDistinctByFundStockMasterIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMstTrnDistinctByFundStockMasterID) Is Nothing) Then
                Me.tablesp_GetMstTrnDistinctByFundStockMasterID.InitVars
            End If
        End If
        Me.tablespGenIRSCashFlow = CType(MyBase.Tables("spGenIRSCashFlow"),spGenIRSCashFlowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenIRSCashFlow) Is Nothing) Then
                Me.tablespGenIRSCashFlow.InitVars
            End If
        End If
        Me.tablesp_AccIntM = CType(MyBase.Tables("sp_AccIntM"),sp_AccIntMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccIntM) Is Nothing) Then
                Me.tablesp_AccIntM.InitVars
            End If
        End If
        Me.tablepDEVLorvoVexPositionTrnSelect = CType(MyBase.Tables("pDEVLorvoVexPositionTrnSelect"),pDEVLorvoVexPositionTrnSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepDEVLorvoVexPositionTrnSelect) Is Nothing) Then
                Me.tablepDEVLorvoVexPositionTrnSelect.InitVars
            End If
        End If
        Me.tablepGetFWDTrnValCode = CType(MyBase.Tables("pGetFWDTrnValCode"),pGetFWDTrnValCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetFWDTrnValCode) Is Nothing) Then
                Me.tablepGetFWDTrnValCode.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Fixes the DataSet name, namespace, constraint enforcement and schema mode, then creates the
    ''' six empty typed tables. They enter the collection in this order, and that order sets their
    ''' index positions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProDevBo"
        Me.Prefix = ""
        ' This namespace also becomes the xs:any namespace emitted by GetTypedDataSetSchema.
        Me.Namespace = "http://tempuri.org/DsProDevBo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoAAAIRSCashFlowTrn = New BoAAAIRSCashFlowTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAIRSCashFlowTrn)
        Me.tablesp_GetMstTrnDistinctByFundStockMasterID = New sp_GetMstTrnDistinctByFundStockMasterIDDataTable()
        MyBase.Tables.Add(Me.tablesp_GetMstTrnDistinctByFundStockMasterID)
        Me.tablespGenIRSCashFlow = New spGenIRSCashFlowDataTable()
        MyBase.Tables.Add(Me.tablespGenIRSCashFlow)
        Me.tablesp_AccIntM = New sp_AccIntMDataTable()
        MyBase.Tables.Add(Me.tablesp_AccIntM)
        Me.tablepDEVLorvoVexPositionTrnSelect = New pDEVLorvoVexPositionTrnSelectDataTable()
        MyBase.Tables.Add(Me.tablepDEVLorvoVexPositionTrnSelect)
        Me.tablepGetFWDTrnValCode = New pGetFWDTrnValCodeDataTable()
        MyBase.Tables.Add(Me.tablepGetFWDTrnValCode)
    End Sub
    
    ''' <summary>
    ''' Follows the component-model ShouldSerialize&lt;Property&gt; naming convention; returning
    ''' False keeps the designer from persisting the matching table property. The five functions
    ''' below do the same for the other tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAIRSCashFlowTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetMstTrnDistinctByFundStockMasterID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGenIRSCashFlow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_AccIntM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepDEVLorvoVexPositionTrnSelect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepGetFWDTrnValCode() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Example: removing the table "sp_AccIntM" raises a Remove action, and InitVars then sets
    ''' tablesp_AccIntM to Nothing, so the sp_AccIntM accessor returns Nothing instead of the
    ''' detached table. Add and Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in XmlSchemaProviderAttribute. It returns a complex type holding a
    ''' single xs:any element in this DataSet's namespace, and it registers the full DataSet schema
    ''' in xs unless an identical schema is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and produce its schema; it is not
        ' returned.
        Dim ds As DsProDevBo = New DsProDevBo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is compared byte for
        ' byte with this DataSet's schema before deciding whether to add it.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 before writing each candidate schema; otherwise, bytes from the
                    ' previous candidate would remain, and the length check would compare against
                    ' a growing stream.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths rule out a match without reading any bytes; equal lengths
                    ' lead to a full byte comparison from position zero in both streams.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Example: with two 500-byte streams that first differ at byte 120, the
                        ' loop stops with s1.Position at 121, because ReadByte has already
                        ' advanced. Since 121 is not 500, the search moves on to the next
                        ' candidate. Only a full run to position 500 counts as identical.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' An identical schema is already registered, so the type is returned
                        ' without adding a duplicate to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or none matched byte for byte; this
        ' DataSet's schema is then registered.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAIRSCashFlowTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAIRSCashFlowTrnRow)
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table already has its name when the setup
        ''' inside BeginInit and EndInit runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAIRSCashFlowTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a schema or XML by copying only table-level metadata; columns
        ''' are added later when the DataSet merges. The source table must belong to a DataSet,
        ''' because table.DataSet is read directly, and a detached table would raise
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values; otherwise, the new table is left to pick them up from the DataSet
            ' it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, so two culture
            ' objects with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table and its columns from info, and InitVars then
        ''' rebinds the cached column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column field cached by the table's InitVars, without a name lookup. The
        ''' other column accessors below follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashFlowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fFixRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfFixRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fFloatRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfFloatRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnCashFlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnCashFlow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpCashFlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCashFlow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValnCashFlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValnCashFlow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iActiveFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniActiveFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtGenerateOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtGenerateOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLastModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Row count read straight from Rows; it counts every row in the collection, including rows
        ''' whose state is Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
