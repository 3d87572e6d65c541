Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization


Namespace RS_RadarReport
    
    <Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProBndBo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        ''' <summary>
        ''' With the default IncludeSchema, serialized output carries the XML schema along with the
        ''' data unless a caller sets ExcludeSchema.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Public constructor for new, empty instances. It builds the typed schema, attaches one
        ''' SchemaChanged handler to both collections and closes the init state. Unlike the two
        ''' deserialization paths, it reads no schema text, creates no scratch set and runs no
        ''' Merge, so every table it ends up with comes from InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor leaves the set with no tables. The typed tables appear only
            ' once InitClass runs below.
            MyBase.New
            ' BeginInit puts the set in its initializing state, so the setup InitClass performs
            ' happens inside it. The EndInit call further down must be reached to leave that
            ' state.
            Me.BeginInit
            Me.InitClass
            ' Attached after InitClass so the tables added during setup do not raise
            ' SchemaChanged. One handler serves both the table and relation collections.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Tables is reached through MyBase here. The shadowing Tables property returns the
            ' same collection, so either spelling hooks the same CollectionChanged event.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' EndInit runs after both handlers are attached. It closes the initializing state that
            ' BeginInit opened before InitClass.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The order is schema first, then rows, then change handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing false stops the base from building the schema itself. The code below builds
            ' it from the "XmlSchema" entry, so the typed table classes are used rather than plain
            ' DataTables.
            MyBase.New(info, context, false)
            ' In binary form the base constructor has already restored the tables and rows, so
            ' only the fields are rebound and no per-table InitVars runs. Handlers are attached
            ' and the method returns before any XML schema is read.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                ' The binary path attaches the same handler pair as the other paths, but does it
                ' before returning early, because none of the code below runs for binary data.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here skips the XmlSchema lookup, so a binary stream needs no XmlSchema
                ' entry. GetSerializationData is also never called on this path.
                Return
            End If
            ' GetValue throws SerializationException if the serialized data has no "XmlSchema"
            ' entry.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With the schema included, it is read into a scratch DataSet and each expected table
            ' name is rewrapped in its typed class. A name absent from the schema is skipped,
            ' leaving that field Nothing.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The scratch set only parses the schema and supplies table definitions for the
                ' typed classes. This constructor keeps no reference to it once Merge and InitVars
                ' have run.
                Dim ds As DataSet = New DataSet
                ' Only the schema is read at this point. The scratch tables get columns but no
                ' rows; rows reach this instance later, through GetSerializationData.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' These names must match the strings in InitVars and in the incoming schema
                ' exactly. A mismatch raises no error: the table either arrives untyped through
                ' Merge or is missing, and its property returns Nothing.
                If (Not (ds.Tables("sp_EodBndValuationChecking")) Is Nothing) Then
                    ' The typed table is built from the scratch table and added to this instance
                    ' before Merge runs. Merge then matches it by name and does not add a second,
                    ' untyped table under the same name.
                    MyBase.Tables.Add(New sp_EodBndValuationCheckingDataTable(ds.Tables("sp_EodBndValuationChecking")))
                End If
                If (Not (ds.Tables("pGenerateShadowPortfolio")) Is Nothing) Then
                    MyBase.Tables.Add(New pGenerateShadowPortfolioDataTable(ds.Tables("pGenerateShadowPortfolio")))
                End If
                ' Example: the schema lists ReverseRepoBondData plus one name none of these checks
                ' know. Only this block adds a typed table. The unknown table comes in untyped
                ' through Merge, and InitVars leaves the other fifteen typed fields Nothing.
                If (Not (ds.Tables("ReverseRepoBondData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoBondDataDataTable(ds.Tables("ReverseRepoBondData")))
                End If
                If (Not (ds.Tables("ReverseRepoRDListingData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoRDListingDataDataTable(ds.Tables("ReverseRepoRDListingData")))
                End If
                If (Not (ds.Tables("ReverseRepoREListingData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoREListingDataDataTable(ds.Tables("ReverseRepoREListingData")))
                End If
                If (Not (ds.Tables("sp_RPTMSTTRNDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RPTMSTTRNDetailsDataTable(ds.Tables("sp_RPTMSTTRNDetails")))
                End If
                If (Not (ds.Tables("sp_GetBndMstFundView")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetBndMstFundViewDataTable(ds.Tables("sp_GetBndMstFundView")))
                End If
                If (Not (ds.Tables("sp_GetBndMstStockView")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetBndMstStockViewDataTable(ds.Tables("sp_GetBndMstStockView")))
                End If
                If (Not (ds.Tables("sp_ECLUpdateMstSPPI")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_ECLUpdateMstSPPIDataTable(ds.Tables("sp_ECLUpdateMstSPPI")))
                End If
                If (Not (ds.Tables("sp_PSECL_UpdateMst")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_PSECL_UpdateMstDataTable(ds.Tables("sp_PSECL_UpdateMst")))
                End If
                If (Not (ds.Tables("BoAAASPPIHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAASPPIHstDataTable(ds.Tables("BoAAASPPIHst")))
                End If
                If (Not (ds.Tables("ECLDiminutionReport")) Is Nothing) Then
                    MyBase.Tables.Add(New ECLDiminutionReportDataTable(ds.Tables("ECLDiminutionReport")))
                End If
                If (Not (ds.Tables("SPPIPassFailReport")) Is Nothing) Then
                    MyBase.Tables.Add(New SPPIPassFailReportDataTable(ds.Tables("SPPIPassFailReport")))
                End If
                If (Not (ds.Tables("LorvoVexDiminutionPriceHst")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexDiminutionPriceHstDataTable(ds.Tables("LorvoVexDiminutionPriceHst")))
                End If
                If (Not (ds.Tables("sp_RAMEclGenerate")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RAMEclGenerateDataTable(ds.Tables("sp_RAMEclGenerate")))
                End If
                If (Not (ds.Tables("spUpdInvTypeCalc")) Is Nothing) Then
                    ' This is the last of sixteen name checks. The same sixteen names, in the same
                    ' order, appear in ReadXmlSerializable and in InitVars, so a table added to
                    ' the schema needs an entry in all three places or it stays untyped on some
                    ' path.
                    MyBase.Tables.Add(New spUpdInvTypeCalcDataTable(ds.Tables("spUpdInvTypeCalc")))
                End If
                ' These set-level settings are copied before Merge, so name, namespace, locale,
                ' case rules and constraint enforcement follow the sender while the content is
                ' merged in.
                Me.DataSetName = ds.DataSetName
                ' Prefix and Namespace set the XML names this instance uses when it writes itself
                ' out, so its later output matches the sender's document rather than a fixed
                ' default.
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                ' Locale and CaseSensitive govern string comparison in the tables that inherit
                ' them. They are set before Merge and before rows load, so the incoming data is
                ' compared under the sender's settings.
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' If the sender had EnforceConstraints set to False, this instance keeps it False.
                ' Rows loaded afterwards that break a unique or foreign-key constraint are then
                ' accepted without a ConstraintException.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add copies whatever the typed tables lack from
                ' the scratch set. Tables with unknown names are added as plain DataTables that no
                ' property reaches.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds the fields to the typed tables just added and lets each table bind its
                ' columns.
                Me.InitVars
            Else
                ' In this branch the schema text is read straight into this instance rather than a
                ' scratch set. No InitVars call follows within this constructor, so the table
                ' fields are not rebound here.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are read only after the schema is in place. In the excluded-schema branch they
            ' go into whatever tables ReadXmlSchema created on this instance.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last so the table additions above do not raise SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Me.Relations and MyBase.Relations return the same collection through the shadowing
            ' property, so this hooks the same event the public constructor hooks.
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Each table property below returns the field that InitVars assigns; none of them looks
        ''' the table up by name. Browsable(False) keeps these out of the property grid, while
        ''' Content visibility tells designer serialization to treat the table's contents rather
        ''' than the reference itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodBndValuationChecking() As sp_EodBndValuationCheckingDataTable
            Get
                ' Returns Nothing when the incoming schema had no table of this name, so check
                ' before use after deserialization.
                Return Me.tablesp_EodBndValuationChecking
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGenerateShadowPortfolio() As pGenerateShadowPortfolioDataTable
            Get
                ' This returns Nothing when InitVars found no table named
                ' pGenerateShadowPortfolio, just as each table property here does for its own
                ' name.
                Return Me.tablepGenerateShadowPortfolio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoBondData() As ReverseRepoBondDataDataTable
            Get
                ' ReverseRepoBondData, ReverseRepoRDListingData and ReverseRepoREListingData are
                ' three separate tables with three separate fields. Mixing up their near-identical
                ' names points a caller at the wrong table without any error.
                Return Me.tableReverseRepoBondData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoRDListingData() As ReverseRepoRDListingDataDataTable
            Get
                Return Me.tableReverseRepoRDListingData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoREListingData() As ReverseRepoREListingDataDataTable
            Get
                Return Me.tableReverseRepoREListingData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RPTMSTTRNDetails() As sp_RPTMSTTRNDetailsDataTable
            Get
                Return Me.tablesp_RPTMSTTRNDetails
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetBndMstFundView() As sp_GetBndMstFundViewDataTable
            Get
                Return Me.tablesp_GetBndMstFundView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetBndMstStockView() As sp_GetBndMstStockViewDataTable
            Get
                ' sp_GetBndMstFundView and sp_GetBndMstStockView are looked up independently, so
                ' one can be present while the other is Nothing.
                Return Me.tablesp_GetBndMstStockView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_ECLUpdateMstSPPI() As sp_ECLUpdateMstSPPIDataTable
            Get
                Return Me.tablesp_ECLUpdateMstSPPI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_PSECL_UpdateMst() As sp_PSECL_UpdateMstDataTable
            Get
                Return Me.tablesp_PSECL_UpdateMst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAASPPIHst() As BoAAASPPIHstDataTable
            Get
                ' The field is typed. InitVars throws before assigning it if a plain DataTable
                ' sits under this name, so callers of this property never receive an untyped
                ' table.
                Return Me.tableBoAAASPPIHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ECLDiminutionReport() As ECLDiminutionReportDataTable
            Get
                ' ECLDiminutionReport and SPPIPassFailReport have no link to each other in this
                ' class; each property reads only its own field.
                Return Me.tableECLDiminutionReport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SPPIPassFailReport() As SPPIPassFailReportDataTable
            Get
                Return Me.tableSPPIPassFailReport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexDiminutionPriceHst() As LorvoVexDiminutionPriceHstDataTable
            Get
                ' The property has no setter. Replacing this table means changing the Tables
                ' collection and then calling InitVars so the field follows the change.
                Return Me.tableLorvoVexDiminutionPriceHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RAMEclGenerate() As sp_RAMEclGenerateDataTable
            Get
                ' Like every table property here, this getter cannot throw. A missing table shows
                ' up only when a caller dereferences the Nothing it returns.
                Return Me.tablesp_RAMEclGenerate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spUpdInvTypeCalc() As spUpdInvTypeCalcDataTable
            Get
                ' This is the last of the sixteen table properties. Each one pairs with a lookup
                ' block in InitVars that uses the identical name string.
                Return Me.tablespUpdInvTypeCalc
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(True) and Visible let the designer show and persist this setting, unlike the
        ''' table properties above, which are hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The deserialization constructor and ReadXmlSerializable choose their branch from
                ' the mode recorded by the sender, not from this property. The value here governs
                ' only how this instance writes and clones.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Read by Clone and by serialization. With ExcludeSchema the receiver relies on
                ' its own definition of these tables.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows is used rather than Overrides. Code that holds a plain DataSet reference reaches
        ''' the base property, which returns the same collection anyway.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' This is the same collection as the base. The Shadows declaration only hides it
                ' from designer serialization.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                ' This is the same collection as MyBase.Relations; only its designer visibility
                ' differs.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Rebuilds the schema the same way the public constructor does, wrapping InitClass in
        ''' BeginInit and EndInit, but attaches no SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' The base copy carries the structure, but the clone's fields stay unset until
            ' InitVars binds them. The serialization mode is copied so the clone writes its schema
            ' the same way as this instance.
            Dim cln As DsProBndBo = CType(MyBase.Clone,DsProBndBo)
            ' The parameterless form is used, so each cloned table's column fields are rebound
            ' along with the set's table fields.
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The clone carries this instance's structure and schema mode but no rows, because the
            ' base Clone copies no data.
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Tables are built by the constructor, so the designer is told not to write them out
            ' as code.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Relations are also kept out of designer-written code, since they come from the same
            ' construction that builds the tables.
            Return false
        End Function
        
        ''' <summary>
        ''' Entry point when the set is read through XML serialization. The mode recorded in the XML
        ''' picks the branch: either a full rebuild from the inline schema and rows, or a plain
        ''' ReadXml into the tables this instance already has.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' DetermineSchemaSerializationMode reads the mode marker on the reader's current
            ' element. A document with no marker counts as IncludeSchema and takes this branch.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the set first. Without it, the Tables.Add calls below would throw
                ' on table names already present from construction.
                Me.Reset
                ' The scratch set is local to this call. Once Merge has run, all the rows it held
                ' live in the tables of this instance.
                Dim ds As DataSet = New DataSet
                ' ReadXml reads the inline schema and the rows together into the scratch set.
                ds.ReadXml(reader)
                ' These are the same sixteen checks, in the same order, as in the deserialization
                ' constructor. A name dropped from only one of the two lists makes that table
                ' arrive untyped on that path while staying typed on the other.
                If (Not (ds.Tables("sp_EodBndValuationChecking")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_EodBndValuationCheckingDataTable(ds.Tables("sp_EodBndValuationChecking")))
                End If
                If (Not (ds.Tables("pGenerateShadowPortfolio")) Is Nothing) Then
                    MyBase.Tables.Add(New pGenerateShadowPortfolioDataTable(ds.Tables("pGenerateShadowPortfolio")))
                End If
                If (Not (ds.Tables("ReverseRepoBondData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoBondDataDataTable(ds.Tables("ReverseRepoBondData")))
                End If
                If (Not (ds.Tables("ReverseRepoRDListingData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoRDListingDataDataTable(ds.Tables("ReverseRepoRDListingData")))
                End If
                If (Not (ds.Tables("ReverseRepoREListingData")) Is Nothing) Then
                    MyBase.Tables.Add(New ReverseRepoREListingDataDataTable(ds.Tables("ReverseRepoREListingData")))
                End If
                If (Not (ds.Tables("sp_RPTMSTTRNDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RPTMSTTRNDetailsDataTable(ds.Tables("sp_RPTMSTTRNDetails")))
                End If
                If (Not (ds.Tables("sp_GetBndMstFundView")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetBndMstFundViewDataTable(ds.Tables("sp_GetBndMstFundView")))
                End If
                If (Not (ds.Tables("sp_GetBndMstStockView")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetBndMstStockViewDataTable(ds.Tables("sp_GetBndMstStockView")))
                End If
                If (Not (ds.Tables("sp_ECLUpdateMstSPPI")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_ECLUpdateMstSPPIDataTable(ds.Tables("sp_ECLUpdateMstSPPI")))
                End If
                If (Not (ds.Tables("sp_PSECL_UpdateMst")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_PSECL_UpdateMstDataTable(ds.Tables("sp_PSECL_UpdateMst")))
                End If
                If (Not (ds.Tables("BoAAASPPIHst")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAASPPIHstDataTable(ds.Tables("BoAAASPPIHst")))
                End If
                If (Not (ds.Tables("ECLDiminutionReport")) Is Nothing) Then
                    MyBase.Tables.Add(New ECLDiminutionReportDataTable(ds.Tables("ECLDiminutionReport")))
                End If
                If (Not (ds.Tables("SPPIPassFailReport")) Is Nothing) Then
                    MyBase.Tables.Add(New SPPIPassFailReportDataTable(ds.Tables("SPPIPassFailReport")))
                End If
                If (Not (ds.Tables("LorvoVexDiminutionPriceHst")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexDiminutionPriceHstDataTable(ds.Tables("LorvoVexDiminutionPriceHst")))
                End If
                If (Not (ds.Tables("sp_RAMEclGenerate")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RAMEclGenerateDataTable(ds.Tables("sp_RAMEclGenerate")))
                End If
                If (Not (ds.Tables("spUpdInvTypeCalc")) Is Nothing) Then
                    MyBase.Tables.Add(New spUpdInvTypeCalcDataTable(ds.Tables("spUpdInvTypeCalc")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' Copying EnforceConstraints before Merge matters more on this path, because the
                ' rows are merged here and now. A sender with constraints off can deliver rows
                ' that would otherwise raise ConstraintException when the merge finishes.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' This Merge carries the rows into the typed tables added above.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Rebinds the fields to the new table instances, since Reset dropped the ones they
                ' pointed to.
                Me.InitVars
            Else
                ' There is no Reset on this path, so the reader's data goes into the tables
                ' already on this instance before the fields are rebound.
                Me.ReadXml(reader)
                ' InitVars(True) after ReadXml rebinds the table fields and each table's column
                ' fields, which picks up any table ReadXml added under one of the sixteen known
                ' names.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the schema the XML serializer uses for this type. It writes this instance's
        ''' schema to memory and parses it back as an XmlSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            ' A Nothing encoding makes XmlTextWriter write UTF-8 and omit the encoding
            ' declaration. The reader below treats that as its default.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream must be rewound after writing, or XmlSchema.Read would start at the end
            ' and find nothing.
            stream.Position = 0
            ' The schema returned reflects this instance's current tables, including any added at
            ' run time, not a fixed definition.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Clone, ReadXmlSerializable and the include-schema constructor path call this overload.
        ''' The binary constructor path calls InitVars(False) instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The parameterless form always reinitializes each table's column fields as well.
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up each of the sixteen names in Tables, casts the result to its typed class and
        ''' stores it in the matching field. When initTable is True, it then lets that table rebind
        ''' its columns. Each block is independent, so a missing table leaves only its own field
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' CType yields Nothing when no table has this name. It throws InvalidCastException if
            ' a table by that name exists but is not this typed class, for example a plain
            ' DataTable.
            Me.tablesp_EodBndValuationChecking = CType(MyBase.Tables("sp_EodBndValuationChecking"),sp_EodBndValuationCheckingDataTable)
            ' False only rebinds the set's fields. True also lets each table rebind its own column
            ' fields.
            If (initTable = true) Then
                ' The Nothing check keeps a missing table from causing a NullReferenceException
                ' when initTable is True. The field itself has already been overwritten with
                ' Nothing above.
                If (Not (Me.tablesp_EodBndValuationChecking) Is Nothing) Then
                    Me.tablesp_EodBndValuationChecking.InitVars
                End If
            End If
            ' Example: ReadXmlSerializable's schema path reads a document holding only
            ' pGenerateShadowPortfolio and SPPIPassFailReport. InitVars(True) then sets those two
            ' fields, calls InitVars on those two tables, and sets the other fourteen fields to
            ' Nothing.
            Me.tablepGenerateShadowPortfolio = CType(MyBase.Tables("pGenerateShadowPortfolio"),pGenerateShadowPortfolioDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGenerateShadowPortfolio) Is Nothing) Then
                    Me.tablepGenerateShadowPortfolio.InitVars
                End If
            End If
            Me.tableReverseRepoBondData = CType(MyBase.Tables("ReverseRepoBondData"),ReverseRepoBondDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tableReverseRepoBondData) Is Nothing) Then
                    Me.tableReverseRepoBondData.InitVars
                End If
            End If
            Me.tableReverseRepoRDListingData = CType(MyBase.Tables("ReverseRepoRDListingData"),ReverseRepoRDListingDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tableReverseRepoRDListingData) Is Nothing) Then
                    Me.tableReverseRepoRDListingData.InitVars
                End If
            End If
            Me.tableReverseRepoREListingData = CType(MyBase.Tables("ReverseRepoREListingData"),ReverseRepoREListingDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tableReverseRepoREListingData) Is Nothing) Then
                    Me.tableReverseRepoREListingData.InitVars
                End If
            End If
            Me.tablesp_RPTMSTTRNDetails = CType(MyBase.Tables("sp_RPTMSTTRNDetails"),sp_RPTMSTTRNDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_RPTMSTTRNDetails) Is Nothing) Then
                    Me.tablesp_RPTMSTTRNDetails.InitVars
                End If
            End If
            Me.tablesp_GetBndMstFundView = CType(MyBase.Tables("sp_GetBndMstFundView"),sp_GetBndMstFundViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetBndMstFundView) Is Nothing) Then
                    Me.tablesp_GetBndMstFundView.InitVars
                End If
            End If
            Me.tablesp_GetBndMstStockView = CType(MyBase.Tables("sp_GetBndMstStockView"),sp_GetBndMstStockViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetBndMstStockView) Is Nothing) Then
                    Me.tablesp_GetBndMstStockView.InitVars
                End If
            End If
            Me.tablesp_ECLUpdateMstSPPI = CType(MyBase.Tables("sp_ECLUpdateMstSPPI"),sp_ECLUpdateMstSPPIDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_ECLUpdateMstSPPI) Is Nothing) Then
                    Me.tablesp_ECLUpdateMstSPPI.InitVars
                End If
            End If
            Me.tablesp_PSECL_UpdateMst = CType(MyBase.Tables("sp_PSECL_UpdateMst"),sp_PSECL_UpdateMstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_PSECL_UpdateMst) Is Nothing) Then
                    Me.tablesp_PSECL_UpdateMst.InitVars
                End If
            End If
            ' Every field is reassigned on every call, even when initTable is False.
            ' InitVars(False) therefore still sets a field to Nothing once its table is gone from
            ' Tables.
            Me.tableBoAAASPPIHst = CType(MyBase.Tables("BoAAASPPIHst"),BoAAASPPIHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAASPPIHst) Is Nothing) Then
                    Me.tableBoAAASPPIHst.InitVars
                End If
            End If
            Me.tableECLDiminutionReport = CType(MyBase.Tables("ECLDiminutionReport"),ECLDiminutionReportDataTable)
            If (initTable = true) Then
                If (Not (Me.tableECLDiminutionReport) Is Nothing) Then
                    Me.tableECLDiminutionReport.InitVars
                End If
            End If
            Me.tableSPPIPassFailReport = CType(MyBase.Tables("SPPIPassFailReport"),SPPIPassFailReportDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSPPIPassFailReport) Is Nothing) Then
                    Me.tableSPPIPassFailReport.InitVars
                End If
            End If
            Me.tableLorvoVexDiminutionPriceHst = CType(MyBase.Tables("LorvoVexDiminutionPriceHst"),LorvoVexDiminutionPriceHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexDiminutionPriceHst) Is Nothing) Then
                    Me.tableLorvoVexDiminutionPriceHst.InitVars
                End If
            End If
            Me.tablesp_RAMEclGenerate = CType(MyBase.Tables("sp_RAMEclGenerate"),sp_RAMEclGenerateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_RAMEclGenerate) Is Nothing) Then
                    Me.tablesp_RAMEclGenerate.InitVars
                End If
            End If
            ' The order of these blocks does not change the result, because no block reads another
            ' block's field.
            Me.tablespUpdInvTypeCalc = CType(MyBase.Tables("spUpdInvTypeCalc"),spUpdInvTypeCalcDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdInvTypeCalc) Is Nothing) Then
                    Me.tablespUpdInvTypeCalc.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
