' Groups thirty strongly typed tables into one DataSet and restores them when an instance is
' deserialized. The parameterless constructor builds the tables through InitClass inside a
' BeginInit/EndInit pair and only then subscribes SchemaChanged to both the Tables and Relations
' collections. The serialization constructor either takes a binary path that skips schema reading,
' or reads an embedded XML schema string and wraps each known table in its typed class before
' merging the rest. Each typed read-only property returns a cached private field, and
' SchemaSerializationMode is stored in a local field that defaults to IncludeSchema. The class
' attributes name GetTypedDataSetSchema as the static method the XML serializer calls for this
' type's schema and "DsProGenFo" as its XML root element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_OmgeoAdapter
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProGenFo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Each of the thirty fields below holds one typed table. Each is exposed by a read-only
        ''' property whose name is the field name without the "table" prefix, so
        ''' tablesp_MIDENOCustodianUploadProcess is read through sp_MIDENOCustodianUploadProcess.
        ''' </summary>
        Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
        
        Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
        
        Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' The property for this field keeps the underscore and casing exactly, as
        ''' LorvoVexPositionMstHst_Overview, matching the schema table name the serialization
        ''' constructor looks up.
        ''' </summary>
        Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
        
        ''' <summary>
        ''' The leading lowercase "p" is part of the name, both in the property and in the schema
        ''' lookup string, so a rename must change all three places together.
        ''' </summary>
        Private tablepLorvoVexNavTwrrHstProductMarketValueChartData As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        
        Private tableFoDORDAVIOUploadFieldCalsavo As FoDORDAVIOUploadFieldCalsavoDataTable
        
        Private tableFoDORDAVIOUploadSourceIDCalsavo As FoDORDAVIOUploadSourceIDCalsavoDataTable
        
        Private tableFoDORDAVIOUploadMapCalsavo As FoDORDAVIOUploadMapCalsavoDataTable
        
        Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
        
        Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable
        
        Private tableCTMMatchedTradeRpt As CTMMatchedTradeRptDataTable
        
        Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
        
        Private tableFoDORDAVIOTransactionTrnHst As FoDORDAVIOTransactionTrnHstDataTable
        
        Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' The "sp_" prefix is kept in the property name and in the schema table name that
        ''' deserialization checks for.
        ''' </summary>
        Private tablesp_MIDENOCustodianUploadProcess As sp_MIDENOCustodianUploadProcessDataTable
        
        Private tableModelPortfolioOverview As ModelPortfolioOverviewDataTable
        
        Private tableModelPortfolioFundList As ModelPortfolioFundListDataTable
        
        Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
        
        Private tableSELDALIX_MstClntPrd2 As SELDALIX_MstClntPrd2DataTable
        
        Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
        
        Private tableSELDALIX_MstJointAcct As SELDALIX_MstJointAcctDataTable
        
        Private tableSELDALIX_MstClient2 As SELDALIX_MstClient2DataTable
        
        Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
        
        Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
        
        Private tableSELDALIX_MstClient As SELDALIX_MstClientDataTable
        
        Private tableTmpFENNODEX_AIMS_TradeImport_Sec As TmpFENNODEX_AIMS_TradeImport_SecDataTable
        
        Private tableSELDALIX_SyncAmlataggingToFundGrpAssign As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        
        Private tableTmpFENNODEX_AIMS_TradeImport As TmpFENNODEX_AIMS_TradeImportDataTable
        
        Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
        
        Private tableSELDALIX_GetForceSellTransaction As SELDALIX_GetForceSellTransactionDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property. It starts as
        ''' IncludeSchema, so a new instance writes its schema along with its data unless a caller
        ''' sets ExcludeSchema.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Calls the parameterless DataSet constructor. Nothing is deserialized here; the
            ' tables come only from InitClass below.
            MyBase.New
            ' BeginInit defers the DataSet's initialization work until EndInit, so the tables and
            ' relations created by InitClass are set up as one batch.
            Me.BeginInit
            ' InitClass must run before the handler is attached, so that adding the typed tables
            ' here does not fire SchemaChanged.
            Me.InitClass
            ' One delegate instance is shared by both collections, so any table or relation added
            ' or removed after construction reaches the same SchemaChanged method.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Relations is watched as well as Tables, so changes to either collection reach
            ' SchemaChanged.
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' Ends the init phase opened by BeginInit, after both the tables and the handlers are
            ' in place.
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The third argument false tells the base DataSet constructor not to build the schema
            ' itself, so this constructor decides below how the schema and tables are restored.
            MyBase.New(info, context, false)
            ' IsBinarySerialized reports whether the stream was written in binary remoting format.
            ' In that case InitVars(false) runs, the handlers are attached, and the constructor
            ' returns without touching the XmlSchema entry or calling GetSerializationData.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' GetValue throws a SerializationException if the stream has no "XmlSchema" entry, so
            ' any non-binary payload must carry the schema text under exactly that key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' DetermineSchemaSerializationMode reads the mode recorded in the stream, not the
            ' local field, so the writer's choice decides which branch runs here.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The schema is parsed into a separate, untyped DataSet first, so each table it
                ' describes can be copied into its typed class instead of arriving as a plain
                ' DataTable.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each check looks up one table name in the parsed schema and adds a typed copy
                ' only when that name is present. If the schema holds only 3 of the 30 names,
                ' exactly those 3 typed tables are added here and the other 27 are skipped without
                ' error.
                If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
                End If
                ' The typed table's constructor receives the plain DataTable from the parsed
                ' schema and is added to this DataSet, not to ds.
                If (Not (ds.Tables("FoDORDAVIOInstructionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOInstructionTrnDataTable(ds.Tables("FoDORDAVIOInstructionTrn")))
                End If
                If (Not (ds.Tables("FoCTMMapStockPdf")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCTMMapStockPdfDataTable(ds.Tables("FoCTMMapStockPdf")))
                End If
                If (Not (ds.Tables("LorvoVexPositionMstHst_Overview")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexPositionMstHst_OverviewDataTable(ds.Tables("LorvoVexPositionMstHst_Overview")))
                End If
                If (Not (ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")) Is Nothing) Then
                    MyBase.Tables.Add(New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable(ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadFieldCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOUploadFieldCalsavoDataTable(ds.Tables("FoDORDAVIOUploadFieldCalsavo")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOUploadSourceIDCalsavoDataTable(ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadMapCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOUploadMapCalsavoDataTable(ds.Tables("FoDORDAVIOUploadMapCalsavo")))
                End If
                If (Not (ds.Tables("FoIntBloombergAIMTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoIntBloombergAIMTrnDataTable(ds.Tables("FoIntBloombergAIMTrn")))
                End If
                If (Not (ds.Tables("FoCTMPositionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCTMPositionTrnDataTable(ds.Tables("FoCTMPositionTrn")))
                End If
                ' Like every check here, the lookup string must stay identical to the schema table
                ' name, or that table is left for Merge and arrives untyped.
                If (Not (ds.Tables("CTMMatchedTradeRpt")) Is Nothing) Then
                    MyBase.Tables.Add(New CTMMatchedTradeRptDataTable(ds.Tables("CTMMatchedTradeRpt")))
                End If
                If (Not (ds.Tables("FoDORDAVIOTransactionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOTransactionTrnDataTable(ds.Tables("FoDORDAVIOTransactionTrn")))
                End If
                If (Not (ds.Tables("FoDORDAVIOTransactionTrnHst")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOTransactionTrnHstDataTable(ds.Tables("FoDORDAVIOTransactionTrnHst")))
                End If
                If (Not (ds.Tables("FoCTMMapFundPdf")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCTMMapFundPdfDataTable(ds.Tables("FoCTMMapFundPdf")))
                End If
                If (Not (ds.Tables("sp_MIDENOCustodianUploadProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_MIDENOCustodianUploadProcessDataTable(ds.Tables("sp_MIDENOCustodianUploadProcess")))
                End If
                ' The ModelPortfolio tables are checked in the order Overview, FundList,
                ' FundDetails, which is also the order they take in Tables.
                If (Not (ds.Tables("ModelPortfolioOverview")) Is Nothing) Then
                    MyBase.Tables.Add(New ModelPortfolioOverviewDataTable(ds.Tables("ModelPortfolioOverview")))
                End If
                If (Not (ds.Tables("ModelPortfolioFundList")) Is Nothing) Then
                    MyBase.Tables.Add(New ModelPortfolioFundListDataTable(ds.Tables("ModelPortfolioFundList")))
                End If
                If (Not (ds.Tables("ModelPortfolioFundDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New ModelPortfolioFundDetailsDataTable(ds.Tables("ModelPortfolioFundDetails")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClntPrd2")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClntPrd2DataTable(ds.Tables("SELDALIX_MstClntPrd2")))
                End If
                If (Not (ds.Tables("FENNODEX_AIMS_CorpAction")) Is Nothing) Then
                    MyBase.Tables.Add(New FENNODEX_AIMS_CorpActionDataTable(ds.Tables("FENNODEX_AIMS_CorpAction")))
                End If
                If (Not (ds.Tables("SELDALIX_MstJointAcct")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstJointAcctDataTable(ds.Tables("SELDALIX_MstJointAcct")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient2")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClient2DataTable(ds.Tables("SELDALIX_MstClient2")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClntFBank")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClntFBankDataTable(ds.Tables("SELDALIX_MstClntFBank")))
                End If
                If (Not (ds.Tables("SELDALIX_TrnTrust")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_TrnTrustDataTable(ds.Tables("SELDALIX_TrnTrust")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClientDataTable(ds.Tables("SELDALIX_MstClient")))
                End If
                If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImport_SecDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")))
                End If
                If (Not (ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable(ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")))
                End If
                If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImportDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient_GetSI")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClient_GetSIDataTable(ds.Tables("SELDALIX_MstClient_GetSI")))
                End If
                ' Last of the thirty checks. Because Tables.Add appends, the order of these blocks
                ' fixes each table's index in Tables for a schema-included deserialization.
                If (Not (ds.Tables("SELDALIX_GetForceSellTransaction")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_GetForceSellTransactionDataTable(ds.Tables("SELDALIX_GetForceSellTransaction")))
                End If
                ' Dataset-level settings from the parsed schema are copied onto this instance so
                ' that name, prefix, namespace, locale and case rules match what was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                ' CaseSensitive is set before Merge, so the comparison rules used while merging
                ' already match the serialized ones.
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is also copied before Merge, so the merge runs under the same
                ' constraint setting the writer had.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges false and MissingSchemaAction.Add brings over any
                ' schema element from ds not yet present, such as relations, constraints or tables
                ' not in the list above. A schema table with a name outside the thirty ends up
                ' here as a plain DataTable.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars runs only after Merge, once every table and relation from the schema
                ' has been added to this instance.
                Me.InitVars
            Else
                ' With ExcludeSchema the schema text is read straight into this instance, with no
                ' temporary DataSet, no typed wrapping and no Merge.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Both non-binary branches end here: GetSerializationData loads the serialized data
            ' into tables that now have their schema.
            Me.GetSerializationData(info, context)
            ' As in the parameterless constructor, the handler is attached only after the schema
            ' and data are loaded, so none of the restore steps above fire SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Browsable(false) hides the table from property grids.
        ''' DesignerSerializationVisibility.Content makes the designer serialize the table's
        ''' contents rather than assign the property, which it cannot do because the property is
        ''' read-only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOInstructionTrnHst() As FoDORDAVIOInstructionTrnHstDataTable
            Get
                ' Returns the cached field without a name lookup in Tables, so callers get the
                ' typed class directly with no cast.
                Return Me.tableFoDORDAVIOInstructionTrnHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOInstructionTrn() As FoDORDAVIOInstructionTrnDataTable
            Get
                ' Its type matches the class the serialization constructor builds for a schema
                ' table named "FoDORDAVIOInstructionTrn".
                Return Me.tableFoDORDAVIOInstructionTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMMapStockPdf() As FoCTMMapStockPdfDataTable
            Get
                ' Its type matches the class built for a schema table named "FoCTMMapStockPdf"
                ' during schema-included deserialization.
                Return Me.tableFoCTMMapStockPdf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPositionMstHst_Overview() As LorvoVexPositionMstHst_OverviewDataTable
            Get
                ' Reads the field as it stands; no lookup or creation happens in the getter.
                Return Me.tableLorvoVexPositionMstHst_Overview
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexNavTwrrHstProductMarketValueChartData() As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "pLorvoVexNavTwrrHstProductMarketValueChartData".
                Return Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadFieldCalsavo() As FoDORDAVIOUploadFieldCalsavoDataTable
            Get
                ' One of three properties whose names end in "Calsavo", each backed by its own
                ' field and its own typed table class.
                Return Me.tableFoDORDAVIOUploadFieldCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadSourceIDCalsavo() As FoDORDAVIOUploadSourceIDCalsavoDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FoDORDAVIOUploadSourceIDCalsavo".
                Return Me.tableFoDORDAVIOUploadSourceIDCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadMapCalsavo() As FoDORDAVIOUploadMapCalsavoDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FoDORDAVIOUploadMapCalsavo".
                Return Me.tableFoDORDAVIOUploadMapCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FoIntBloombergAIMTrn".
                Return Me.tableFoIntBloombergAIMTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMPositionTrn() As FoCTMPositionTrnDataTable
            Get
                ' Its type matches the class built for a schema table named "FoCTMPositionTrn".
                Return Me.tableFoCTMPositionTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CTMMatchedTradeRpt() As CTMMatchedTradeRptDataTable
            Get
                ' The only property here whose name has no "Fo", "Tmp", "sp_" or model prefix; it
                ' still follows the same field-plus-getter pattern.
                Return Me.tableCTMMatchedTradeRpt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOTransactionTrn() As FoDORDAVIOTransactionTrnDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FoDORDAVIOTransactionTrn".
                Return Me.tableFoDORDAVIOTransactionTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOTransactionTrnHst() As FoDORDAVIOTransactionTrnHstDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FoDORDAVIOTransactionTrnHst".
                Return Me.tableFoDORDAVIOTransactionTrnHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMMapFundPdf() As FoCTMMapFundPdfDataTable
            Get
                ' Its type matches the class built for a schema table named "FoCTMMapFundPdf".
                Return Me.tableFoCTMMapFundPdf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_MIDENOCustodianUploadProcess() As sp_MIDENOCustodianUploadProcessDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "sp_MIDENOCustodianUploadProcess".
                Return Me.tablesp_MIDENOCustodianUploadProcess
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioOverview() As ModelPortfolioOverviewDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "ModelPortfolioOverview".
                Return Me.tableModelPortfolioOverview
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioFundList() As ModelPortfolioFundListDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "ModelPortfolioFundList".
                Return Me.tableModelPortfolioFundList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioFundDetails() As ModelPortfolioFundDetailsDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "ModelPortfolioFundDetails".
                Return Me.tableModelPortfolioFundDetails
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClntPrd2() As SELDALIX_MstClntPrd2DataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "SELDALIX_MstClntPrd2".
                Return Me.tableSELDALIX_MstClntPrd2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FENNODEX_AIMS_CorpAction() As FENNODEX_AIMS_CorpActionDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "FENNODEX_AIMS_CorpAction".
                Return Me.tableFENNODEX_AIMS_CorpAction
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstJointAcct() As SELDALIX_MstJointAcctDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "SELDALIX_MstJointAcct".
                Return Me.tableSELDALIX_MstJointAcct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient2() As SELDALIX_MstClient2DataTable
            Get
                ' SELDALIX_MstClient2 and SELDALIX_MstClient are distinct properties with distinct
                ' fields and table classes; the trailing digit is part of the name.
                Return Me.tableSELDALIX_MstClient2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClntFBank() As SELDALIX_MstClntFBankDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "SELDALIX_MstClntFBank".
                Return Me.tableSELDALIX_MstClntFBank
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_TrnTrust() As SELDALIX_TrnTrustDataTable
            Get
                ' Its type matches the class built for a schema table named "SELDALIX_TrnTrust".
                Return Me.tableSELDALIX_TrnTrust
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient() As SELDALIX_MstClientDataTable
            Get
                ' Its type matches the class built for a schema table named "SELDALIX_MstClient".
                Return Me.tableSELDALIX_MstClient
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport_Sec() As TmpFENNODEX_AIMS_TradeImport_SecDataTable
            Get
                ' The "_Sec" suffix separates this table from TmpFENNODEX_AIMS_TradeImport; each
                ' has its own field and schema name.
                Return Me.tableTmpFENNODEX_AIMS_TradeImport_Sec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_SyncAmlataggingToFundGrpAssign() As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "SELDALIX_SyncAmlataggingToFundGrpAssign".
                Return Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport() As TmpFENNODEX_AIMS_TradeImportDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "TmpFENNODEX_AIMS_TradeImport".
                Return Me.tableTmpFENNODEX_AIMS_TradeImport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient_GetSI() As SELDALIX_MstClient_GetSIDataTable
            Get
                ' Its type matches the class built for a schema table named
                ' "SELDALIX_MstClient_GetSI".
                Return Me.tableSELDALIX_MstClient_GetSI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GetForceSellTransaction() As SELDALIX_GetForceSellTransactionDataTable
            Get
                ' Last typed table accessor; it matches the class built for a schema table named
                ' "SELDALIX_GetForceSellTransaction".
                Return Me.tableSELDALIX_GetForceSellTransaction
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is browsable and designer-visible, so the mode can
        ''' be set at design time and is written out by the designer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Returns the local field rather than the base value, so the value is
                ' IncludeSchema until a caller sets it.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Only the local field is written. The deserializing constructor ignores this
                ' value and uses the mode recorded in the stream.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden stops the designer from writing code for the collection itself, since the typed
        ''' properties above already carry the table contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' Returns the same collection as the base class. Shadows only adds the designer
                ' attribute, so code that sees this instance as a plain DataSet gets the same
                ' Tables object.
                Return MyBase.Tables
            End Get
        End Property
        
    End Class
    
End Namespace
