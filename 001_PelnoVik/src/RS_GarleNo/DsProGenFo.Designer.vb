Option Strict Off
Option Explicit On

Namespace RS_GarleNo
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenFo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
    
    Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
    
    Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
    
    Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
    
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
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
            End If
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
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOInstructionTrnHst() As FoDORDAVIOInstructionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOInstructionTrn() As FoDORDAVIOInstructionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOInstructionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoCTMMapStockPdf() As FoCTMMapStockPdfDataTable
        Get
            Return Me.tableFoCTMMapStockPdf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexPositionMstHst_Overview() As LorvoVexPositionMstHst_OverviewDataTable
        Get
            Return Me.tableLorvoVexPositionMstHst_Overview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pLorvoVexNavTwrrHstProductMarketValueChartData() As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        Get
            Return Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadFieldCalsavo() As FoDORDAVIOUploadFieldCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadFieldCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadSourceIDCalsavo() As FoDORDAVIOUploadSourceIDCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadSourceIDCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOUploadMapCalsavo() As FoDORDAVIOUploadMapCalsavoDataTable
        Get
            Return Me.tableFoDORDAVIOUploadMapCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
        Get
            Return Me.tableFoIntBloombergAIMTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoCTMPositionTrn() As FoCTMPositionTrnDataTable
        Get
            Return Me.tableFoCTMPositionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CTMMatchedTradeRpt() As CTMMatchedTradeRptDataTable
        Get
            Return Me.tableCTMMatchedTradeRpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOTransactionTrn() As FoDORDAVIOTransactionTrnDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDORDAVIOTransactionTrnHst() As FoDORDAVIOTransactionTrnHstDataTable
        Get
            Return Me.tableFoDORDAVIOTransactionTrnHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoCTMMapFundPdf() As FoCTMMapFundPdfDataTable
        Get
            Return Me.tableFoCTMMapFundPdf
        End Get
    End Property
    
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
        Dim cln As DsProGenFo = CType(MyBase.Clone,DsProGenFo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
            End If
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
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFoDORDAVIOInstructionTrnHst = CType(MyBase.Tables("FoDORDAVIOInstructionTrnHst"),FoDORDAVIOInstructionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrnHst.InitVars
            End If
        End If
        Me.tableFoDORDAVIOInstructionTrn = CType(MyBase.Tables("FoDORDAVIOInstructionTrn"),FoDORDAVIOInstructionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOInstructionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOInstructionTrn.InitVars
            End If
        End If
        Me.tableFoCTMMapStockPdf = CType(MyBase.Tables("FoCTMMapStockPdf"),FoCTMMapStockPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMMapStockPdf) Is Nothing) Then
                Me.tableFoCTMMapStockPdf.InitVars
            End If
        End If
        Me.tableLorvoVexPositionMstHst_Overview = CType(MyBase.Tables("LorvoVexPositionMstHst_Overview"),LorvoVexPositionMstHst_OverviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexPositionMstHst_Overview) Is Nothing) Then
                Me.tableLorvoVexPositionMstHst_Overview.InitVars
            End If
        End If
        Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = CType(MyBase.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData"),pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData) Is Nothing) Then
                Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadFieldCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadFieldCalsavo"),FoDORDAVIOUploadFieldCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadFieldCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadFieldCalsavo.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadSourceIDCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadSourceIDCalsavo"),FoDORDAVIOUploadSourceIDCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadSourceIDCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadSourceIDCalsavo.InitVars
            End If
        End If
        Me.tableFoDORDAVIOUploadMapCalsavo = CType(MyBase.Tables("FoDORDAVIOUploadMapCalsavo"),FoDORDAVIOUploadMapCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOUploadMapCalsavo) Is Nothing) Then
                Me.tableFoDORDAVIOUploadMapCalsavo.InitVars
            End If
        End If
        Me.tableFoIntBloombergAIMTrn = CType(MyBase.Tables("FoIntBloombergAIMTrn"),FoIntBloombergAIMTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoIntBloombergAIMTrn) Is Nothing) Then
                Me.tableFoIntBloombergAIMTrn.InitVars
            End If
        End If
        Me.tableFoCTMPositionTrn = CType(MyBase.Tables("FoCTMPositionTrn"),FoCTMPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMPositionTrn) Is Nothing) Then
                Me.tableFoCTMPositionTrn.InitVars
            End If
        End If
        Me.tableCTMMatchedTradeRpt = CType(MyBase.Tables("CTMMatchedTradeRpt"),CTMMatchedTradeRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCTMMatchedTradeRpt) Is Nothing) Then
                Me.tableCTMMatchedTradeRpt.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrn = CType(MyBase.Tables("FoDORDAVIOTransactionTrn"),FoDORDAVIOTransactionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrn) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrn.InitVars
            End If
        End If
        Me.tableFoDORDAVIOTransactionTrnHst = CType(MyBase.Tables("FoDORDAVIOTransactionTrnHst"),FoDORDAVIOTransactionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDORDAVIOTransactionTrnHst) Is Nothing) Then
                Me.tableFoDORDAVIOTransactionTrnHst.InitVars
            End If
        End If
        Me.tableFoCTMMapFundPdf = CType(MyBase.Tables("FoCTMMapFundPdf"),FoCTMMapFundPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCTMMapFundPdf) Is Nothing) Then
                Me.tableFoCTMMapFundPdf.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoDORDAVIOInstructionTrnHst = New FoDORDAVIOInstructionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrnHst)
        Me.tableFoDORDAVIOInstructionTrn = New FoDORDAVIOInstructionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOInstructionTrn)
        Me.tableFoCTMMapStockPdf = New FoCTMMapStockPdfDataTable()
        MyBase.Tables.Add(Me.tableFoCTMMapStockPdf)
        Me.tableLorvoVexPositionMstHst_Overview = New LorvoVexPositionMstHst_OverviewDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexPositionMstHst_Overview)
        Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable()
        MyBase.Tables.Add(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData)
        Me.tableFoDORDAVIOUploadFieldCalsavo = New FoDORDAVIOUploadFieldCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadFieldCalsavo)
        Me.tableFoDORDAVIOUploadSourceIDCalsavo = New FoDORDAVIOUploadSourceIDCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadSourceIDCalsavo)
        Me.tableFoDORDAVIOUploadMapCalsavo = New FoDORDAVIOUploadMapCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOUploadMapCalsavo)
        Me.tableFoIntBloombergAIMTrn = New FoIntBloombergAIMTrnDataTable()
        MyBase.Tables.Add(Me.tableFoIntBloombergAIMTrn)
        Me.tableFoCTMPositionTrn = New FoCTMPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCTMPositionTrn)
        Me.tableCTMMatchedTradeRpt = New CTMMatchedTradeRptDataTable()
        MyBase.Tables.Add(Me.tableCTMMatchedTradeRpt)
        Me.tableFoDORDAVIOTransactionTrn = New FoDORDAVIOTransactionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrn)
        Me.tableFoDORDAVIOTransactionTrnHst = New FoDORDAVIOTransactionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoDORDAVIOTransactionTrnHst)
        Me.tableFoCTMMapFundPdf = New FoCTMMapFundPdfDataTable()
        MyBase.Tables.Add(Me.tableFoCTMMapFundPdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFoDORDAVIOInstructionTrnHst() As Boolean
        Return false
    End Function
    
End Class
End Namespace
