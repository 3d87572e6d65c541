' Holds sixteen strongly typed result tables in one DataSet and keeps a typed field per table that
' points at the matching entry in the base Tables collection. The read-only table properties
' return those fields, so they reflect whatever an InitVars call last found by name. Binary and
' XML-schema deserialization, XmlSerializer reading and cloning each call an InitVars overload to
' rebind the fields. On the XML paths the schema is first read into a plain DataSet, each known
' table is rebuilt as its typed class and added here, and the plain set is then merged in. A
' SchemaChanged handler is attached to the table and relation collections only after setup is
' finished.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProBndBo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        ''' <summary>
        ''' Typed reference to the table named sp_EodBndValuationChecking, assigned in InitVars from
        ''' a by-name lookup, so it is Nothing whenever no table of that name exists.
        ''' </summary>
        Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
        
        Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
        
        Private tableReverseRepoBondData As ReverseRepoBondDataDataTable
        
        Private tableReverseRepoRDListingData As ReverseRepoRDListingDataDataTable
        
        Private tableReverseRepoREListingData As ReverseRepoREListingDataDataTable
        
        Private tablesp_RPTMSTTRNDetails As sp_RPTMSTTRNDetailsDataTable
        
        Private tablesp_GetBndMstFundView As sp_GetBndMstFundViewDataTable
        
        Private tablesp_GetBndMstStockView As sp_GetBndMstStockViewDataTable
        
        Private tablesp_ECLUpdateMstSPPI As sp_ECLUpdateMstSPPIDataTable
        
        Private tablesp_PSECL_UpdateMst As sp_PSECL_UpdateMstDataTable
        
        Private tableBoAAASPPIHst As BoAAASPPIHstDataTable
        
        Private tableECLDiminutionReport As ECLDiminutionReportDataTable
        
        Private tableSPPIPassFailReport As SPPIPassFailReportDataTable
        
        Private tableLorvoVexDiminutionPriceHst As LorvoVexDiminutionPriceHstDataTable
        
        Private tablesp_RAMEclGenerate As sp_RAMEclGenerateDataTable
        
        Private tablespUpdInvTypeCalc As spUpdInvTypeCalcDataTable
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so unless changed, serialized output carries the schema
        ''' alongside the data; Clone copies this field across explicitly.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' Wrapping InitClass between BeginInit and EndInit lets the base DataSet finish table,
            ' relation and constraint setup in one step at EndInit rather than piece by piece.
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' The handler is attached after InitClass so building the initial tables and relations
            ' does not trigger it; both collections share this one delegate instance.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing False tells the base constructor not to build the schema itself; the code
            ' below chooses how to rebuild it based on the serialized format.
            MyBase.New(info, context, false)
            ' In binary remoting format the base constructor has already restored the tables, so
            ' only the typed fields are bound; InitVars(False) skips each table's own InitVars.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                ' This early-return path attaches its own handlers because the shared attach at
                ' the end of the constructor is never reached from here.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' Both XML paths need the schema text stored under the XmlSchema key;
            ' SerializationInfo.GetValue throws if that entry is missing.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reading into a throwaway plain DataSet first lets each known table be found by
                ' name and rebuilt as its typed class before anything lands in this instance.
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A table absent from the schema is simply skipped, which leaves its typed field
                ' Nothing after InitVars; each name here must match the string InitVars looks up.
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
                ' Set-level settings are taken from the schema's set so the namespace, prefix,
                ' locale, case sensitivity and constraint enforcement match what was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add matches ds tables
                ' to the typed tables already added, by name, and adds anything not yet present,
                ' so tables outside the known list survive as plain DataTables.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless overload passes True, so each typed table that was found also
                ' has its own InitVars called.
                Me.InitVars
            Else
                ' With the schema excluded, the schema text is read straight into this instance
                ' instead of being wrapped table by table.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only after the schema exists, because data cannot be placed into
            ' tables whose columns have not been defined yet.
            Me.GetSerializationData(info, context)
            ' Attached last, as in the parameterless constructor, so the tables added during
            ' deserialization do not reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodBndValuationChecking() As sp_EodBndValuationCheckingDataTable
            Get
                ' Returns the cached field rather than looking the table up, so the result is
                ' whatever the last InitVars bound, and Nothing if no table of this name was
                ' present then.
                Return Me.tablesp_EodBndValuationChecking
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGenerateShadowPortfolio() As pGenerateShadowPortfolioDataTable
            Get
                ' Browsable(False) hides the table from the property grid, while Content
                ' visibility makes designer serialization write the table's contents rather than
                ' assign a new object.
                Return Me.tablepGenerateShadowPortfolio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoBondData() As ReverseRepoBondDataDataTable
            Get
                Return Me.tableReverseRepoBondData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoRDListingData() As ReverseRepoRDListingDataDataTable
            Get
                ' There is no setter, so this table can only be replaced through the Tables
                ' collection, followed by an InitVars call to rebind the field.
                Return Me.tableReverseRepoRDListingData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ReverseRepoREListingData() As ReverseRepoREListingDataDataTable
            Get
                Return Me.tableReverseRepoREListingData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RPTMSTTRNDetails() As sp_RPTMSTTRNDetailsDataTable
            Get
                Return Me.tablesp_RPTMSTTRNDetails
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetBndMstFundView() As sp_GetBndMstFundViewDataTable
            Get
                Return Me.tablesp_GetBndMstFundView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetBndMstStockView() As sp_GetBndMstStockViewDataTable
            Get
                ' Test for Nothing when the instance came from XML or serialized data whose schema
                ' lacked this table, since the wrapping steps skip absent tables.
                Return Me.tablesp_GetBndMstStockView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_ECLUpdateMstSPPI() As sp_ECLUpdateMstSPPIDataTable
            Get
                Return Me.tablesp_ECLUpdateMstSPPI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_PSECL_UpdateMst() As sp_PSECL_UpdateMstDataTable
            Get
                Return Me.tablesp_PSECL_UpdateMst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAASPPIHst() As BoAAASPPIHstDataTable
            Get
                Return Me.tableBoAAASPPIHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ECLDiminutionReport() As ECLDiminutionReportDataTable
            Get
                Return Me.tableECLDiminutionReport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SPPIPassFailReport() As SPPIPassFailReportDataTable
            Get
                Return Me.tableSPPIPassFailReport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexDiminutionPriceHst() As LorvoVexDiminutionPriceHstDataTable
            Get
                Return Me.tableLorvoVexDiminutionPriceHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RAMEclGenerate() As sp_RAMEclGenerateDataTable
            Get
                Return Me.tablesp_RAMEclGenerate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spUpdInvTypeCalc() As spUpdInvTypeCalcDataTable
            Get
                ' Each table exposed here has a matching field, a lookup in InitVars and a
                ' wrapping step in both the deserializing constructor and ReadXmlSerializable, and
                ' all four must use the same table name.
                Return Me.tablespUpdInvTypeCalc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any SchemaSerializationMode value is stored without checks; because this
                ' overrides the base property, DataSet serialization reads the mode through it.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Shadows the base property only to add Hidden designer visibility; it returns the
                ' same collection, so adding or removing tables here raises the CollectionChanged
                ' event that SchemaChanged listens to.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Same collection as the base Relations, hidden from designer serialization;
                ' changes to it also reach the SchemaChanged handler.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Repeats the parameterless constructor's initialization sequence on this instance,
            ' but without attaching the SchemaChanged handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' The base Clone returns a new instance of this same type with the structure copied
            ' but no rows, so its typed fields must still be bound to its own tables.
            Dim cln As DsProBndBo = CType(MyBase.Clone,DsProBndBo)
            cln.InitVars
            ' The mode is a plain field of this class, so it is copied by hand to keep the clone
            ' serializing the same way as the original.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps designer serialization from writing the Tables collection,
            ' since each typed table property is marked for content serialization.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Same as for Tables: relations are not written through the Relations collection by
            ' designer serialization.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Reads the IncludeSchema or ExcludeSchema marker from the XML reader, mirroring the
            ' check the deserializing constructor makes on SerializationInfo.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the existing tables and relations first; without it, Tables.Add
                ' below would throw on a name that is already present.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml on the plain set reads the schema and the rows together from the same
                ' reader.
                ds.ReadXml(reader)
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
                ' From here on the steps match the IncludeSchema branch of the deserializing
                ' constructor: copy the set-level settings, merge the plain set in, then bind the
                ' fields.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Reads straight into the current schema; InitVars then rebinds the fields, since
                ' ReadXml may add tables to this instance.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' WriteXmlSchema emits the current schema of this instance; passing Nothing as the
            ' encoding leaves XmlTextWriter on its UTF-8 default.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding to 0 is required; otherwise XmlSchema.Read would start at the end of the
            ' stream just written and find no content.
            stream.Position = 0
            ' With Nothing as the validation handler, errors in the schema surface as exceptions
            ' rather than as callbacks.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The default binds the fields and also initializes each table; only the binary
            ' deserialization path passes False.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Each lookup is by name: a missing table yields Nothing, which CType passes through,
            ' but a table of that name that is not the typed class makes CType throw
            ' InvalidCastException.
            Me.tablesp_EodBndValuationChecking = CType(MyBase.Tables("sp_EodBndValuationChecking"),sp_EodBndValuationCheckingDataTable)
            ' False binds the field only; True also calls the table's own InitVars, guarded
            ' against Nothing so that absent tables are skipped.
            If (initTable = true) Then
                If (Not (Me.tablesp_EodBndValuationChecking) Is Nothing) Then
                    Me.tablesp_EodBndValuationChecking.InitVars
                End If
            End If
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
            ' Each block touches only its own field and the table it found, so adding a table to
            ' this set means adding one more block of the same form here.
            Me.tablespUpdInvTypeCalc = CType(MyBase.Tables("spUpdInvTypeCalc"),spUpdInvTypeCalcDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdInvTypeCalc) Is Nothing) Then
                    Me.tablespUpdInvTypeCalc.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
