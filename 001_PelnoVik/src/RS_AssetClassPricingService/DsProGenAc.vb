' Holds fourteen named tables in one DataSet subclass and exposes each through a typed read-only
' property that returns a cached field, never a fresh lookup. Each way an instance gets its
' contents ends by rebinding those fields from the base Tables collection through InitVars: the
' public constructor, the serialization constructor, XML reading, and Clone. Without that
' rebinding, the properties would disagree with the collection. The schema serialization mode
' field decides which branch deserialization and XML reading take: either the incoming schema is
' parsed and its known tables are wrapped in typed classes, or the data is read straight into the
' existing structure.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_AssetClassPricingService
    
    <Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProGenAc"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProGenAc
        Inherits DataSet
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so a new instance carries its schema when serialized unless a
        ''' caller sets ExcludeSchema. The overriding property reads and writes only this field, and
        ''' Clone copies it to the new instance.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the empty typed structure. InitClass runs between BeginInit and EndInit so the
        ''' set is in its initializing state while it is set up. The collection-change handlers are
        ''' attached only after InitClass, so any tables or relations InitClass adds do not reach
        ''' SchemaChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rebuilds an instance from serialization data. The false passed to the base constructor
        ''' leaves schema construction to this constructor, which follows one of three paths: binary
        ''' format, schema included, or schema excluded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context, false)
            ' In binary form the tables are taken as already present in the collection, so only
            ' the cached fields are rebound. The argument false skips each table's own InitVars.
            ' This path attaches its handlers itself and returns early, so it never reaches
            ' GetSerializationData below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as an XML string under the "XmlSchema" entry and is read before
            ' the mode is checked, because both remaining branches parse it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' When the schema is included, it is parsed into a plain DataSet first. Each of the
            ' fourteen names found there is passed to its typed table class, and that table is
            ' added to this set. A name missing from the schema is skipped, so its field is
            ' Nothing after InitVars and its property returns Nothing.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("BoAAAACFundStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACFundStrategyDataTable(ds.Tables("BoAAAACFundStrategy")))
                End If
                If (Not (ds.Tables("BoAAAACUnitPricingTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACUnitPricingTrnDataTable(ds.Tables("BoAAAACUnitPricingTrn")))
                End If
                If (Not (ds.Tables("aaAAAACFundCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaAAAACFundCalsavoDataTable(ds.Tables("aaAAAACFundCalsavo")))
                End If
                If (Not (ds.Tables("pBoAAAACPricingTrnMainRec")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACPricingTrnMainRecDataTable(ds.Tables("pBoAAAACPricingTrnMainRec")))
                End If
                If (Not (ds.Tables("sp_GetUFundGAV")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetUFundGAVDataTable(ds.Tables("sp_GetUFundGAV")))
                End If
                If (Not (ds.Tables("BoAAAACAssetUnitHoldingHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACAssetUnitHoldingHstDataTable(ds.Tables("BoAAAACAssetUnitHoldingHst")))
                End If
                If (Not (ds.Tables("sp_GetACPoolDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetACPoolDetailsDataTable(ds.Tables("sp_GetACPoolDetails")))
                End If
                If (Not (ds.Tables("BoAAAACPoolPriceCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACPoolPriceCalsavoDataTable(ds.Tables("BoAAAACPoolPriceCalsavo")))
                End If
                If (Not (ds.Tables("pBoAAAACUnitPricingTrnSelectNAVNStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable(ds.Tables("pBoAAAACUnitPricingTrnSelectNAVNStrategy")))
                End If
                If (Not (ds.Tables("sp_CalcACPoolPrice")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_CalcACPoolPriceDataTable(ds.Tables("sp_CalcACPoolPrice")))
                End If
                If (Not (ds.Tables("pBoAAAACFundPoolAssignedGroupByPoolID")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACFundPoolAssignedGroupByPoolIDDataTable(ds.Tables("pBoAAAACFundPoolAssignedGroupByPoolID")))
                End If
                If (Not (ds.Tables("BoAAAACPoolDataTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACPoolDataTrnDataTable(ds.Tables("BoAAAACPoolDataTrn")))
                End If
                If (Not (ds.Tables("pBoAAAACUnitPricingTrnSelectACTrnNStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable(ds.Tables("pBoAAAACUnitPricingTrnSelectACTrnNStrategy")))
                End If
                If (Not (ds.Tables("BoAAAACFundPoolAssigned")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACFundPoolAssignedDataTable(ds.Tables("BoAAAACFundPoolAssigned")))
                End If
                ' The set-level name, prefix, namespace, locale, case sensitivity and constraint
                ' setting are taken from the parsed schema, so this instance matches what was
                ' serialized rather than its own defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings in whatever the typed tables above did
                ' not cover, such as relations or tables with other names, which then arrive as
                ' plain tables. The argument false means incoming values are not held back in
                ' favour of existing ones.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds all fourteen fields after the tables and the merge are in place, and
                ' calls each present table's own InitVars.
                Me.InitVars
            Else
                ' When the schema is excluded, the schema text is applied directly to this
                ' instance, whose structure already exists, instead of being rebuilt through typed
                ' wrappers.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows into the tables the schema step produced. This must come
            ' after that step, because the rows need target tables.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so the table and relation additions made while
            ' rebuilding do not reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the field cached by the last InitVars, not a lookup in Tables. If a table with
        ''' this name was removed or replaced without InitVars running, the property can differ from
        ''' the collection. Browsable(false) keeps the property out of property grids, and Content
        ''' tells designer serialization to write the table's contents rather than the reference.
        ''' The thirteen properties that follow use the same pattern for their own tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACFundStrategy() As BoAAAACFundStrategyDataTable
            Get
                Return Me.tableBoAAAACFundStrategy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACUnitPricingTrn() As BoAAAACUnitPricingTrnDataTable
            Get
                Return Me.tableBoAAAACUnitPricingTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaAAAACFundCalsavo() As aaAAAACFundCalsavoDataTable
            Get
                Return Me.tableaaAAAACFundCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoAAAACPricingTrnMainRec() As pBoAAAACPricingTrnMainRecDataTable
            Get
                Return Me.tablepBoAAAACPricingTrnMainRec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetUFundGAV() As sp_GetUFundGAVDataTable
            Get
                ' Like the other table properties, this is Nothing when the last schema read or
                ' merge contained no table named "sp_GetUFundGAV".
                Return Me.tablesp_GetUFundGAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACAssetUnitHoldingHst() As BoAAAACAssetUnitHoldingHstDataTable
            Get
                Return Me.tableBoAAAACAssetUnitHoldingHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetACPoolDetails() As sp_GetACPoolDetailsDataTable
            Get
                Return Me.tablesp_GetACPoolDetails
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACPoolPriceCalsavo() As BoAAAACPoolPriceCalsavoDataTable
            Get
                Return Me.tableBoAAAACPoolPriceCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoAAAACUnitPricingTrnSelectNAVNStrategy() As pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
            Get
                Return Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_CalcACPoolPrice() As sp_CalcACPoolPriceDataTable
            Get
                Return Me.tablesp_CalcACPoolPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoAAAACFundPoolAssignedGroupByPoolID() As pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
            Get
                Return Me.tablepBoAAAACFundPoolAssignedGroupByPoolID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACPoolDataTrn() As BoAAAACPoolDataTrnDataTable
            Get
                Return Me.tableBoAAAACPoolDataTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoAAAACUnitPricingTrnSelectACTrnNStrategy() As pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
            Get
                Return Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAACFundPoolAssigned() As BoAAAACFundPoolAssignedDataTable
            Get
                Return Me.tableBoAAAACFundPoolAssigned
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property with a simple field. The value chosen here is what the
        ''' serialization constructor later tests through DetermineSchemaSerializationMode, and it
        ''' decides which branch rebuilds the tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the same base collection. Shadowing only adds the Hidden attribute, so designer
        ''' serialization does not write the collection out on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Tables: this is the base relation collection, hidden from designer
        ''' serialization. The constructors subscribe to its CollectionChanged event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Runs the same BeginInit, InitClass and EndInit sequence as the public constructor
        ''' whenever the base class asks the derived set to build its own structure.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone returns an instance of this same type, which is why the cast succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As DsProGenAc = CType(MyBase.Clone,DsProGenAc)
            ' Rebinds the clone's fields to the tables in the clone's own collection, so its typed
            ' properties do not return references left over from its construction.
            cln.InitVars
            ' The mode is held in this class's own field, so it is copied explicitly. That way the
            ' clone serializes with or without its schema just as the source does.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false stops designer serialization from writing the Tables collection. The
        ''' class's own initialization supplies the structure instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returns false for the same reason as ShouldSerializeTables, so relations are not written
        ''' separately by designer serialization either.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this set from XML through the base's XML serialization support. The reader's
        ''' content decides the mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' When the schema is included, Reset first clears this instance's existing tables and
            ' relations, so the incoming schema replaces them rather than being added next to
            ' them.
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' Unlike the serialization constructor, this branch reads the whole document,
                ' schema and rows, into the plain set. The Merge below then carries the rows into
                ' the typed tables.
                ds.ReadXml(reader)
                ' For example, an incoming document with tables "BoAAAACPoolDataTrn" and "Extra"
                ' gives a typed wrapper for the first only. Merge then adds "Extra" as a plain
                ' table. After InitVars, tableBoAAAACPoolDataTrn is set and the other thirteen
                ' fields are Nothing.
                If (Not (ds.Tables("BoAAAACFundStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACFundStrategyDataTable(ds.Tables("BoAAAACFundStrategy")))
                End If
                If (Not (ds.Tables("BoAAAACUnitPricingTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACUnitPricingTrnDataTable(ds.Tables("BoAAAACUnitPricingTrn")))
                End If
                If (Not (ds.Tables("aaAAAACFundCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaAAAACFundCalsavoDataTable(ds.Tables("aaAAAACFundCalsavo")))
                End If
                If (Not (ds.Tables("pBoAAAACPricingTrnMainRec")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACPricingTrnMainRecDataTable(ds.Tables("pBoAAAACPricingTrnMainRec")))
                End If
                If (Not (ds.Tables("sp_GetUFundGAV")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetUFundGAVDataTable(ds.Tables("sp_GetUFundGAV")))
                End If
                If (Not (ds.Tables("BoAAAACAssetUnitHoldingHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACAssetUnitHoldingHstDataTable(ds.Tables("BoAAAACAssetUnitHoldingHst")))
                End If
                If (Not (ds.Tables("sp_GetACPoolDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetACPoolDetailsDataTable(ds.Tables("sp_GetACPoolDetails")))
                End If
                If (Not (ds.Tables("BoAAAACPoolPriceCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACPoolPriceCalsavoDataTable(ds.Tables("BoAAAACPoolPriceCalsavo")))
                End If
                If (Not (ds.Tables("pBoAAAACUnitPricingTrnSelectNAVNStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable(ds.Tables("pBoAAAACUnitPricingTrnSelectNAVNStrategy")))
                End If
                If (Not (ds.Tables("sp_CalcACPoolPrice")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_CalcACPoolPriceDataTable(ds.Tables("sp_CalcACPoolPrice")))
                End If
                If (Not (ds.Tables("pBoAAAACFundPoolAssignedGroupByPoolID")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACFundPoolAssignedGroupByPoolIDDataTable(ds.Tables("pBoAAAACFundPoolAssignedGroupByPoolID")))
                End If
                If (Not (ds.Tables("BoAAAACPoolDataTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACPoolDataTrnDataTable(ds.Tables("BoAAAACPoolDataTrn")))
                End If
                If (Not (ds.Tables("pBoAAAACUnitPricingTrnSelectACTrnNStrategy")) Is Nothing) Then
                    MyBase.Tables.Add(New pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable(ds.Tables("pBoAAAACUnitPricingTrnSelectACTrnNStrategy")))
                End If
                If (Not (ds.Tables("BoAAAACFundPoolAssigned")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAAACFundPoolAssignedDataTable(ds.Tables("BoAAAACFundPoolAssigned")))
                End If
                ' Set-level properties are copied before the merge, just as in the serialization
                ' constructor.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' When the schema is excluded, the XML is read directly into the existing typed
                ' tables. InitVars then rebinds the fields, in case reading changed the
                ' collection.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies this set's schema as an XmlSchema object by writing the schema to memory and
        ''' reading it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without an encoding
            ' attribute.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream. Without this, the reader would start at the end of the written
            ' schema and find nothing to read.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand for InitVars(True). Clone, the XML-reading paths and the serialization
        ''' constructor's schema-included branch use it, so each present table's own InitVars also
        ''' runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Rebinds each cached field by looking up its table name in the base collection. A name
        ''' that is not present yields Nothing. A table present under one of these names but not of
        ''' the matching typed class makes CType throw InvalidCastException. When initTable is
        ''' False, as in the binary deserialization path, only the fields are set and no table's own
        ''' InitVars is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The lookup goes by exact table name, so renaming a table in the collection leaves
            ' this field Nothing on the next call.
            Me.tableBoAAAACFundStrategy = CType(MyBase.Tables("BoAAAACFundStrategy"),BoAAAACFundStrategyDataTable)
            ' Each table's own InitVars is called only when initTable is True and the table
            ' exists. The Nothing check keeps a missing table from causing a null reference.
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACFundStrategy) Is Nothing) Then
                    Me.tableBoAAAACFundStrategy.InitVars
                End If
            End If
            Me.tableBoAAAACUnitPricingTrn = CType(MyBase.Tables("BoAAAACUnitPricingTrn"),BoAAAACUnitPricingTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACUnitPricingTrn) Is Nothing) Then
                    Me.tableBoAAAACUnitPricingTrn.InitVars
                End If
            End If
            Me.tableaaAAAACFundCalsavo = CType(MyBase.Tables("aaAAAACFundCalsavo"),aaAAAACFundCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaAAAACFundCalsavo) Is Nothing) Then
                    Me.tableaaAAAACFundCalsavo.InitVars
                End If
            End If
            Me.tablepBoAAAACPricingTrnMainRec = CType(MyBase.Tables("pBoAAAACPricingTrnMainRec"),pBoAAAACPricingTrnMainRecDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoAAAACPricingTrnMainRec) Is Nothing) Then
                    Me.tablepBoAAAACPricingTrnMainRec.InitVars
                End If
            End If
            Me.tablesp_GetUFundGAV = CType(MyBase.Tables("sp_GetUFundGAV"),sp_GetUFundGAVDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetUFundGAV) Is Nothing) Then
                    Me.tablesp_GetUFundGAV.InitVars
                End If
            End If
            Me.tableBoAAAACAssetUnitHoldingHst = CType(MyBase.Tables("BoAAAACAssetUnitHoldingHst"),BoAAAACAssetUnitHoldingHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACAssetUnitHoldingHst) Is Nothing) Then
                    Me.tableBoAAAACAssetUnitHoldingHst.InitVars
                End If
            End If
            Me.tablesp_GetACPoolDetails = CType(MyBase.Tables("sp_GetACPoolDetails"),sp_GetACPoolDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetACPoolDetails) Is Nothing) Then
                    Me.tablesp_GetACPoolDetails.InitVars
                End If
            End If
            Me.tableBoAAAACPoolPriceCalsavo = CType(MyBase.Tables("BoAAAACPoolPriceCalsavo"),BoAAAACPoolPriceCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACPoolPriceCalsavo) Is Nothing) Then
                    Me.tableBoAAAACPoolPriceCalsavo.InitVars
                End If
            End If
            Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy = CType(MyBase.Tables("pBoAAAACUnitPricingTrnSelectNAVNStrategy"),pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy) Is Nothing) Then
                    Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.InitVars
                End If
            End If
            Me.tablesp_CalcACPoolPrice = CType(MyBase.Tables("sp_CalcACPoolPrice"),sp_CalcACPoolPriceDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CalcACPoolPrice) Is Nothing) Then
                    Me.tablesp_CalcACPoolPrice.InitVars
                End If
            End If
            Me.tablepBoAAAACFundPoolAssignedGroupByPoolID = CType(MyBase.Tables("pBoAAAACFundPoolAssignedGroupByPoolID"),pBoAAAACFundPoolAssignedGroupByPoolIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoAAAACFundPoolAssignedGroupByPoolID) Is Nothing) Then
                    Me.tablepBoAAAACFundPoolAssignedGroupByPoolID.InitVars
                End If
            End If
            Me.tableBoAAAACPoolDataTrn = CType(MyBase.Tables("BoAAAACPoolDataTrn"),BoAAAACPoolDataTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACPoolDataTrn) Is Nothing) Then
                    Me.tableBoAAAACPoolDataTrn.InitVars
                End If
            End If
            Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy = CType(MyBase.Tables("pBoAAAACUnitPricingTrnSelectACTrnNStrategy"),pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy) Is Nothing) Then
                    Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy.InitVars
                End If
            End If
            ' The last of the fourteen rebindings. A table added to the typed set needs its own
            ' lookup and InitVars call here, or its property keeps returning a stale or Nothing
            ' reference.
            Me.tableBoAAAACFundPoolAssigned = CType(MyBase.Tables("BoAAAACFundPoolAssigned"),BoAAAACFundPoolAssignedDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAACFundPoolAssigned) Is Nothing) Then
                    Me.tableBoAAAACFundPoolAssigned.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
