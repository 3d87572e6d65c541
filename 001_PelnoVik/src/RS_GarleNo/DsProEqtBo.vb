' A typed DataSet with fifteen named tables, each returned by a read-only property from a cached
' field. InitVars fills those fields by looking each table up by name in the base Tables
' collection and casting it to its typed class. The parameterless constructor builds the schema
' between BeginInit and EndInit. The serialization constructor and ReadXmlSerializable rebuild it
' from incoming data, either by wrapping tables from a plain DataSet in typed classes and merging,
' or by reading straight into this instance. Clone and every rebuild path end by rebinding the
' fields, and both constructors attach SchemaChanged to the Tables and Relations
' collection-changed events only after setup.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    

    <Serializable(),  _
     DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     ToolboxItem(true),  _
     XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     XmlRootAttribute("DsProEqtBo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        ''' <summary>
        ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema, and
        ''' Clone copies it so a clone serializes with the same mode as its source.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Parameterless constructor. It builds the schema with InitClass inside a
        ''' BeginInit/EndInit pair, then starts listening for schema changes.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One handler serves both collections. It is attached only after InitClass has run, so
            ' tables added while building the schema are added before any handler exists, and
            ' SchemaChanged sees only later changes.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. Passing false as the last base argument tells the base
        ''' DataSet not to construct the schema itself, leaving the branches below to decide how the
        ''' schema is rebuilt.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' For binary-format input only the typed fields are bound. InitVars(false) sets each
            ' field from the base Tables collection without calling the tables' own InitVars, and
            ' the early Return skips the schema-string path and GetSerializationData, attaching
            ' the handlers itself instead.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as XML text under the "XmlSchema" entry. If that entry is absent,
            ' SerializationInfo.GetValue throws a SerializationException and construction fails.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the stored schema is read into a scratch DataSet first, and only
            ' tables whose names match the fifteen known names are wrapped in typed classes. For
            ' example, a schema holding just DBProcess and InvEventLookup adds two typed tables,
            ' and the other thirteen fields stay Nothing after InitVars.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
                If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtCDSPositionHstDataTable(ds.Tables("BoEqtCDSPositionHst")))
                End If
                If (Not (ds.Tables("BoEqtDivVoucherTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtDivVoucherTrnDataTable(ds.Tables("BoEqtDivVoucherTrn")))
                End If
                If (Not (ds.Tables("aaEqtBonusFreezeUnitTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New aaEqtBonusFreezeUnitTrnDataTable(ds.Tables("aaEqtBonusFreezeUnitTrn")))
                End If
                If (Not (ds.Tables("DBProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New DBProcessDataTable(ds.Tables("DBProcess")))
                End If
                If (Not (ds.Tables("BoEqtCDSPositionMst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtCDSPositionMstDataTable(ds.Tables("BoEqtCDSPositionMst")))
                End If
                If (Not (ds.Tables("pBoEqtEvtDeclareTrnLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoEqtEvtDeclareTrnLookUpDataTable(ds.Tables("pBoEqtEvtDeclareTrnLookUp")))
                End If
                If (Not (ds.Tables("pvaaEqtBonusFreezeUnitTrnView")) Is Nothing) Then
                    MyBase.Tables.Add(New pvaaEqtBonusFreezeUnitTrnViewDataTable(ds.Tables("pvaaEqtBonusFreezeUnitTrnView")))
                End If
                If (Not (ds.Tables("InvEventLookup")) Is Nothing) Then
                    MyBase.Tables.Add(New InvEventLookupDataTable(ds.Tables("InvEventLookup")))
                End If
                If (Not (ds.Tables("BoEqtEvtDeclareManualTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDeclareManualTrnDataTable(ds.Tables("BoEqtEvtDeclareManualTrn")))
                End If
                If (Not (ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoEqtEvtDeclareTrnSelectStatusDataTable(ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")))
                End If
                If (Not (ds.Tables("BoEqtEvtDeclareTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDeclareTrnDataTable(ds.Tables("BoEqtEvtDeclareTrn")))
                End If
                If (Not (ds.Tables("spGetCorpEvtSplitData")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetCorpEvtSplitDataDataTable(ds.Tables("spGetCorpEvtSplitData")))
                End If
                If (Not (ds.Tables("LorvoVexInvEventTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexInvEventTrnDataTable(ds.Tables("LorvoVexInvEventTrn")))
                End If
                If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
                End If
                If (Not (ds.Tables("aaEQTHandlingFeeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaEQTHandlingFeeCalsavoDataTable(ds.Tables("aaEQTHandlingFeeCalsavo")))
                End If
                ' DataSet-level settings are copied from the scratch DataSet before Merge, so that
                ' merged content is handled under the source's case sensitivity, locale and
                ' constraint setting rather than this instance's defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add copies everything
                ' else from the scratch DataSet into this one. Any table or column that the typed
                ' tables lack is added rather than dropped, so unknown tables survive as plain
                ' DataTables.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Binds each typed field and calls each present table's InitVars, because the
                ' tables were just added and merged.
                Me.InitVars
            Else
                ' In the other mode the stored schema is read directly into this instance rather
                ' than through a scratch DataSet.
                Me.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            End If
            ' Row data is restored only now, after either branch has created the tables, because
            ' the data needs tables to land in.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so neither the schema rebuild nor the data load above
            ' raises SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Each table property returns its cached field. The field holds whatever the last InitVars
        ''' found under that name, so it is Nothing when the table is absent from the schema. The
        ''' Content visibility lets designers serialize the table's contents through this property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtCDSPositionHst() As BoEqtCDSPositionHstDataTable
            Get
                Return Me.tableBoEqtCDSPositionHst
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtDivVoucherTrn() As BoEqtDivVoucherTrnDataTable
            Get
                Return Me.tableBoEqtDivVoucherTrn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaEqtBonusFreezeUnitTrn() As aaEqtBonusFreezeUnitTrnDataTable
            Get
                Return Me.tableaaEqtBonusFreezeUnitTrn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property DBProcess() As DBProcessDataTable
            Get
                Return Me.tableDBProcess
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtCDSPositionMst() As BoEqtCDSPositionMstDataTable
            Get
                Return Me.tableBoEqtCDSPositionMst
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoEqtEvtDeclareTrnLookUp() As pBoEqtEvtDeclareTrnLookUpDataTable
            Get
                Return Me.tablepBoEqtEvtDeclareTrnLookUp
            End Get
        End Property
        
        ''' <summary>
        ''' The same cached-field pattern holds for this table. Adding a table to Tables under this
        ''' name does nothing for the property until InitVars runs again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvaaEqtBonusFreezeUnitTrnView() As pvaaEqtBonusFreezeUnitTrnViewDataTable
            Get
                Return Me.tablepvaaEqtBonusFreezeUnitTrnView
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property InvEventLookup() As InvEventLookupDataTable
            Get
                Return Me.tableInvEventLookup
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDeclareManualTrn() As BoEqtEvtDeclareManualTrnDataTable
            Get
                Return Me.tableBoEqtEvtDeclareManualTrn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoEqtEvtDeclareTrnSelectStatus() As pBoEqtEvtDeclareTrnSelectStatusDataTable
            Get
                Return Me.tablepBoEqtEvtDeclareTrnSelectStatus
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDeclareTrn() As BoEqtEvtDeclareTrnDataTable
            Get
                Return Me.tableBoEqtEvtDeclareTrn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetCorpEvtSplitData() As spGetCorpEvtSplitDataDataTable
            Get
                Return Me.tablespGetCorpEvtSplitData
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexInvEventTrn() As LorvoVexInvEventTrnDataTable
            Get
                Return Me.tableLorvoVexInvEventTrn
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDecTmp() As BoEqtEvtDecTmpDataTable
            Get
                Return Me.tableBoEqtEvtDecTmp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last of the fifteen table properties. A new table needs a property like
        ''' this, a line in both deserializing branches and an entry in InitVars(Boolean).
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaEQTHandlingFeeCalsavo() As aaEQTHandlingFeeCalsavoDataTable
            Get
                Return Me.tableaaEQTHandlingFeeCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property so the mode is stored in _schemaSerializationMode, and
        ''' exposes it to the designer as browsable and visible for serialization.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(true),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base Tables only to hide it from designer serialization. It returns the very
        ''' same base collection, so lookups and additions through it act on this instance's tables.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Hides Relations from designer serialization in the same way, returning the base
        ''' collection unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Base-class hook that rebuilds the schema with the same BeginInit, InitClass and EndInit
        ''' sequence as the parameterless constructor. Unlike that constructor, it attaches no
        ''' SchemaChanged handlers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies structure without rows into a new instance of this type, which is
        ''' why the cast succeeds. InitVars must run next, or the clone's typed fields would stay
        ''' Nothing instead of pointing at the clone's own tables.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As DsProEqtBo = CType(MyBase.Clone,DsProEqtBo)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing the Tables collection, since
        ''' the typed table properties already carry that content.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps Relations out of designer serialization, for the same reason as
        ''' Tables.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' XML-serialization read path, mirroring the deserialization constructor. The mode is
        ''' decided from the reader's content rather than from a SerializationInfo.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears all existing tables and relations first. Without it, adding a typed
                ' table whose name is already present would throw a DuplicateNameException.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml fills the scratch DataSet with both schema and rows from the reader. The
                ' typed tables added below are built from its tables, and Merge then brings the
                ' rows across.
                ds.ReadXml(reader)
                If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtCDSPositionHstDataTable(ds.Tables("BoEqtCDSPositionHst")))
                End If
                If (Not (ds.Tables("BoEqtDivVoucherTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtDivVoucherTrnDataTable(ds.Tables("BoEqtDivVoucherTrn")))
                End If
                If (Not (ds.Tables("aaEqtBonusFreezeUnitTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New aaEqtBonusFreezeUnitTrnDataTable(ds.Tables("aaEqtBonusFreezeUnitTrn")))
                End If
                If (Not (ds.Tables("DBProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New DBProcessDataTable(ds.Tables("DBProcess")))
                End If
                If (Not (ds.Tables("BoEqtCDSPositionMst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtCDSPositionMstDataTable(ds.Tables("BoEqtCDSPositionMst")))
                End If
                If (Not (ds.Tables("pBoEqtEvtDeclareTrnLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoEqtEvtDeclareTrnLookUpDataTable(ds.Tables("pBoEqtEvtDeclareTrnLookUp")))
                End If
                If (Not (ds.Tables("pvaaEqtBonusFreezeUnitTrnView")) Is Nothing) Then
                    MyBase.Tables.Add(New pvaaEqtBonusFreezeUnitTrnViewDataTable(ds.Tables("pvaaEqtBonusFreezeUnitTrnView")))
                End If
                If (Not (ds.Tables("InvEventLookup")) Is Nothing) Then
                    MyBase.Tables.Add(New InvEventLookupDataTable(ds.Tables("InvEventLookup")))
                End If
                If (Not (ds.Tables("BoEqtEvtDeclareManualTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDeclareManualTrnDataTable(ds.Tables("BoEqtEvtDeclareManualTrn")))
                End If
                If (Not (ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoEqtEvtDeclareTrnSelectStatusDataTable(ds.Tables("pBoEqtEvtDeclareTrnSelectStatus")))
                End If
                If (Not (ds.Tables("BoEqtEvtDeclareTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDeclareTrnDataTable(ds.Tables("BoEqtEvtDeclareTrn")))
                End If
                If (Not (ds.Tables("spGetCorpEvtSplitData")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetCorpEvtSplitDataDataTable(ds.Tables("spGetCorpEvtSplitData")))
                End If
                If (Not (ds.Tables("LorvoVexInvEventTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexInvEventTrnDataTable(ds.Tables("LorvoVexInvEventTrn")))
                End If
                If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                    MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
                End If
                If (Not (ds.Tables("aaEQTHandlingFeeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaEQTHandlingFeeCalsavoDataTable(ds.Tables("aaEQTHandlingFeeCalsavo")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' As in the constructor, Merge adds any tables or columns the typed tables lack,
                ' and InitVars then binds the fields and initializes each table.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an embedded schema the XML is read directly into this instance, with no
                ' Reset. InitVars then rebinds the fields to whatever tables now exist.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this instance's schema as an XmlSchema object by writing it to memory and
        ''' parsing it back.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
            Dim stream As IO.MemoryStream = New IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter write UTF-8 without a byte-order mark.
            Me.WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
            ' The stream must be rewound to position 0 after writing, or the reader would start at
            ' the end and find no schema to parse.
            stream.Position = 0
            ' With a Nothing validation handler, XmlSchema.Read throws on schema errors instead of
            ' reporting them.
            Return Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand for InitVars(True): it binds the fields and also initializes each table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Rebinds all fifteen typed fields from the base Tables collection by name. When initTable
        ''' is True, it also calls InitVars on each table that is present. The lookup returns
        ''' Nothing for a missing name, so absent tables leave their field Nothing rather than
        ''' failing. A table stored under one of these names but not of the matching typed class
        ''' makes the CType throw an InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Each block has the same two steps: first bind the field, then initialize the table
            ' only when initTable is True and the table exists. The binary deserialization path
            ' passes False, so only the fields are set there.
            Me.tableBoEqtCDSPositionHst = CType(MyBase.Tables("BoEqtCDSPositionHst"),BoEqtCDSPositionHstDataTable)
            ' The Nothing check before the table's own InitVars matters in the ReadXml path, where
            ' only the tables named in the incoming XML exist. For example, XML holding only
            ' BoEqtDivVoucherTrn leaves this field Nothing and skips the call.
            If (initTable = true) Then
                If (Not (Me.tableBoEqtCDSPositionHst) Is Nothing) Then
                    Me.tableBoEqtCDSPositionHst.InitVars
                End If
            End If
            Me.tableBoEqtDivVoucherTrn = CType(MyBase.Tables("BoEqtDivVoucherTrn"),BoEqtDivVoucherTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoEqtDivVoucherTrn) Is Nothing) Then
                    Me.tableBoEqtDivVoucherTrn.InitVars
                End If
            End If
            Me.tableaaEqtBonusFreezeUnitTrn = CType(MyBase.Tables("aaEqtBonusFreezeUnitTrn"),aaEqtBonusFreezeUnitTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaEqtBonusFreezeUnitTrn) Is Nothing) Then
                    Me.tableaaEqtBonusFreezeUnitTrn.InitVars
                End If
            End If
            Me.tableDBProcess = CType(MyBase.Tables("DBProcess"),DBProcessDataTable)
            If (initTable = true) Then
                If (Not (Me.tableDBProcess) Is Nothing) Then
                    Me.tableDBProcess.InitVars
                End If
            End If
            Me.tableBoEqtCDSPositionMst = CType(MyBase.Tables("BoEqtCDSPositionMst"),BoEqtCDSPositionMstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoEqtCDSPositionMst) Is Nothing) Then
                    Me.tableBoEqtCDSPositionMst.InitVars
                End If
            End If
            Me.tablepBoEqtEvtDeclareTrnLookUp = CType(MyBase.Tables("pBoEqtEvtDeclareTrnLookUp"),pBoEqtEvtDeclareTrnLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoEqtEvtDeclareTrnLookUp) Is Nothing) Then
                    Me.tablepBoEqtEvtDeclareTrnLookUp.InitVars
                End If
            End If
            Me.tablepvaaEqtBonusFreezeUnitTrnView = CType(MyBase.Tables("pvaaEqtBonusFreezeUnitTrnView"),pvaaEqtBonusFreezeUnitTrnViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvaaEqtBonusFreezeUnitTrnView) Is Nothing) Then
                    Me.tablepvaaEqtBonusFreezeUnitTrnView.InitVars
                End If
            End If
            Me.tableInvEventLookup = CType(MyBase.Tables("InvEventLookup"),InvEventLookupDataTable)
            If (initTable = true) Then
                If (Not (Me.tableInvEventLookup) Is Nothing) Then
                    Me.tableInvEventLookup.InitVars
                End If
            End If
            Me.tableBoEqtEvtDeclareManualTrn = CType(MyBase.Tables("BoEqtEvtDeclareManualTrn"),BoEqtEvtDeclareManualTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoEqtEvtDeclareManualTrn) Is Nothing) Then
                    Me.tableBoEqtEvtDeclareManualTrn.InitVars
                End If
            End If
            Me.tablepBoEqtEvtDeclareTrnSelectStatus = CType(MyBase.Tables("pBoEqtEvtDeclareTrnSelectStatus"),pBoEqtEvtDeclareTrnSelectStatusDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoEqtEvtDeclareTrnSelectStatus) Is Nothing) Then
                    Me.tablepBoEqtEvtDeclareTrnSelectStatus.InitVars
                End If
            End If
            ' The order of these blocks is not significant, because each block touches only its
            ' own field and its own table.
            Me.tableBoEqtEvtDeclareTrn = CType(MyBase.Tables("BoEqtEvtDeclareTrn"),BoEqtEvtDeclareTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoEqtEvtDeclareTrn) Is Nothing) Then
                    Me.tableBoEqtEvtDeclareTrn.InitVars
                End If
            End If
            Me.tablespGetCorpEvtSplitData = CType(MyBase.Tables("spGetCorpEvtSplitData"),spGetCorpEvtSplitDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetCorpEvtSplitData) Is Nothing) Then
                    Me.tablespGetCorpEvtSplitData.InitVars
                End If
            End If
            Me.tableLorvoVexInvEventTrn = CType(MyBase.Tables("LorvoVexInvEventTrn"),LorvoVexInvEventTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexInvEventTrn) Is Nothing) Then
                    Me.tableLorvoVexInvEventTrn.InitVars
                End If
            End If
            Me.tableBoEqtEvtDecTmp = CType(MyBase.Tables("BoEqtEvtDecTmp"),BoEqtEvtDecTmpDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoEqtEvtDecTmp) Is Nothing) Then
                    Me.tableBoEqtEvtDecTmp.InitVars
                End If
            End If
            ' The last block follows the same pattern. Every table the class exposes must have a
            ' block here, or its property would keep returning a stale table or Nothing after
            ' deserialization or Clone.
            Me.tableaaEQTHandlingFeeCalsavo = CType(MyBase.Tables("aaEQTHandlingFeeCalsavo"),aaEQTHandlingFeeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaEQTHandlingFeeCalsavo) Is Nothing) Then
                    Me.tableaaEQTHandlingFeeCalsavo.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
