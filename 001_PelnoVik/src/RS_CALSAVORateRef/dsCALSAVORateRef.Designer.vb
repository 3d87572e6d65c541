Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVORateRef"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVORateRef
    Inherits Global.System.Data.DataSet
    
    Private tableLorvoVexIndexCalsavo As LorvoVexIndexCalsavoDataTable
    
    Private tableLorvoVexInterestRateCalsavo As LorvoVexInterestRateCalsavoDataTable
    
    Private tablepaaDORDAVIOFloatIndexRateCALSAVOSelect As paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
    
    Private tablepLorvoVexIndexTrnCalcIndexReturn As pLorvoVexIndexTrnCalcIndexReturnDataTable
    
    Private tableLorvoVexSpecialIndexCalsavo As LorvoVexSpecialIndexCalsavoDataTable
    
    Private tableaaDORDAVIOIndexTypeCalsavo As aaDORDAVIOIndexTypeCalsavoDataTable
    
    Private tableLorvoVexIndexTrn As LorvoVexIndexTrnDataTable
    
    Private tableLorvoVexSpIndexIntRateTrn As LorvoVexSpIndexIntRateTrnDataTable
    
    Private tableaaDORDAVIOPriceCalsavo As aaDORDAVIOPriceCalsavoDataTable
    
    Private tablesp_ChangeStockCode As sp_ChangeStockCodeDataTable
    
    Private tableaaDORDAVIOCurrencyPairCalsavo As aaDORDAVIOCurrencyPairCalsavoDataTable
    
    Private tableaaDORDAVIOBenchmarkCalsavo As aaDORDAVIOBenchmarkCalsavoDataTable
    
    Private tableaaDORDAVIORateBenchmarkCalsavo As aaDORDAVIORateBenchmarkCalsavoDataTable
    
    Private tableaaBNDInflationIndex As aaBNDInflationIndexDataTable
    
    Private tablespGenIndexByIndexBasketDef As spGenIndexByIndexBasketDefDataTable
    
    Private tablepLorvoVexIndexTrnGetLastUploadDate As pLorvoVexIndexTrnGetLastUploadDateDataTable
    
    Private tablespGetPivotBenchmarkData As spGetPivotBenchmarkDataDataTable
    
    Private tableaaDORDAVIOCurrencyRateCalsavo As aaDORDAVIOCurrencyRateCalsavoDataTable
    
    Private tableLorvoVexIndexBasketDefCalsavo As LorvoVexIndexBasketDefCalsavoDataTable
    
    Private tableTmpNorrotorXenosCore As TmpNorrotorXenosCoreDataTable
    
    Private tableTmpNorrotorXenosFAM As TmpNorrotorXenosFAMDataTable
    
    Private tableTmpNorrotorNcmMovement As TmpNorrotorNcmMovementDataTable
    
    Private relationFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("LorvoVexIndexCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexIndexCalsavoDataTable(ds.Tables("LorvoVexIndexCalsavo")))
            End If
            If (Not (ds.Tables("LorvoVexInterestRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexInterestRateCalsavoDataTable(ds.Tables("LorvoVexInterestRateCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFloatIndexRateCALSAVOSelect")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable(ds.Tables("paaDORDAVIOFloatIndexRateCALSAVOSelect")))
            End If
            If (Not (ds.Tables("pLorvoVexIndexTrnCalcIndexReturn")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexIndexTrnCalcIndexReturnDataTable(ds.Tables("pLorvoVexIndexTrnCalcIndexReturn")))
            End If
            If (Not (ds.Tables("LorvoVexSpecialIndexCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexSpecialIndexCalsavoDataTable(ds.Tables("LorvoVexSpecialIndexCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOIndexTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOIndexTypeCalsavoDataTable(ds.Tables("aaDORDAVIOIndexTypeCalsavo")))
            End If
            If (Not (ds.Tables("LorvoVexIndexTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexIndexTrnDataTable(ds.Tables("LorvoVexIndexTrn")))
            End If
            If (Not (ds.Tables("LorvoVexSpIndexIntRateTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexSpIndexIntRateTrnDataTable(ds.Tables("LorvoVexSpIndexIntRateTrn")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPriceCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPriceCalsavoDataTable(ds.Tables("aaDORDAVIOPriceCalsavo")))
            End If
            If (Not (ds.Tables("sp_ChangeStockCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ChangeStockCodeDataTable(ds.Tables("sp_ChangeStockCode")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyPairCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyPairCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyPairCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBenchmarkCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBenchmarkCalsavoDataTable(ds.Tables("aaDORDAVIOBenchmarkCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIORateBenchmarkCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORateBenchmarkCalsavoDataTable(ds.Tables("aaDORDAVIORateBenchmarkCalsavo")))
            End If
            If (Not (ds.Tables("aaBNDInflationIndex")) Is Nothing) Then
                MyBase.Tables.Add(New aaBNDInflationIndexDataTable(ds.Tables("aaBNDInflationIndex")))
            End If
            If (Not (ds.Tables("spGenIndexByIndexBasketDef")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIndexByIndexBasketDefDataTable(ds.Tables("spGenIndexByIndexBasketDef")))
            End If
            If (Not (ds.Tables("pLorvoVexIndexTrnGetLastUploadDate")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexIndexTrnGetLastUploadDateDataTable(ds.Tables("pLorvoVexIndexTrnGetLastUploadDate")))
            End If
            If (Not (ds.Tables("spGetPivotBenchmarkData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetPivotBenchmarkDataDataTable(ds.Tables("spGetPivotBenchmarkData")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyRateCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyRateCalsavo")))
            End If
            If (Not (ds.Tables("LorvoVexIndexBasketDefCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexIndexBasketDefCalsavoDataTable(ds.Tables("LorvoVexIndexBasketDefCalsavo")))
            End If
            If (Not (ds.Tables("TmpNorrotorXenosCore")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorXenosCoreDataTable(ds.Tables("TmpNorrotorXenosCore")))
            End If
            If (Not (ds.Tables("TmpNorrotorXenosFAM")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorXenosFAMDataTable(ds.Tables("TmpNorrotorXenosFAM")))
            End If
            If (Not (ds.Tables("TmpNorrotorNcmMovement")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorNcmMovementDataTable(ds.Tables("TmpNorrotorNcmMovement")))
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
    Public ReadOnly Property LorvoVexIndexCalsavo() As LorvoVexIndexCalsavoDataTable
        Get
            Return Me.tableLorvoVexIndexCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexInterestRateCalsavo() As LorvoVexInterestRateCalsavoDataTable
        Get
            Return Me.tableLorvoVexInterestRateCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFloatIndexRateCALSAVOSelect() As paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
        Get
            Return Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pLorvoVexIndexTrnCalcIndexReturn() As pLorvoVexIndexTrnCalcIndexReturnDataTable
        Get
            Return Me.tablepLorvoVexIndexTrnCalcIndexReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexSpecialIndexCalsavo() As LorvoVexSpecialIndexCalsavoDataTable
        Get
            Return Me.tableLorvoVexSpecialIndexCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOIndexTypeCalsavo() As aaDORDAVIOIndexTypeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOIndexTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexIndexTrn() As LorvoVexIndexTrnDataTable
        Get
            Return Me.tableLorvoVexIndexTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexSpIndexIntRateTrn() As LorvoVexSpIndexIntRateTrnDataTable
        Get
            Return Me.tableLorvoVexSpIndexIntRateTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOPriceCalsavo() As aaDORDAVIOPriceCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOPriceCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_ChangeStockCode() As sp_ChangeStockCodeDataTable
        Get
            Return Me.tablesp_ChangeStockCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCurrencyPairCalsavo() As aaDORDAVIOCurrencyPairCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCurrencyPairCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOBenchmarkCalsavo() As aaDORDAVIOBenchmarkCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOBenchmarkCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORateBenchmarkCalsavo() As aaDORDAVIORateBenchmarkCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIORateBenchmarkCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaBNDInflationIndex() As aaBNDInflationIndexDataTable
        Get
            Return Me.tableaaBNDInflationIndex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGenIndexByIndexBasketDef() As spGenIndexByIndexBasketDefDataTable
        Get
            Return Me.tablespGenIndexByIndexBasketDef
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pLorvoVexIndexTrnGetLastUploadDate() As pLorvoVexIndexTrnGetLastUploadDateDataTable
        Get
            Return Me.tablepLorvoVexIndexTrnGetLastUploadDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetPivotBenchmarkData() As spGetPivotBenchmarkDataDataTable
        Get
            Return Me.tablespGetPivotBenchmarkData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOCurrencyRateCalsavo() As aaDORDAVIOCurrencyRateCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOCurrencyRateCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexIndexBasketDefCalsavo() As LorvoVexIndexBasketDefCalsavoDataTable
        Get
            Return Me.tableLorvoVexIndexBasketDefCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpNorrotorXenosCore() As TmpNorrotorXenosCoreDataTable
        Get
            Return Me.tableTmpNorrotorXenosCore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpNorrotorXenosFAM() As TmpNorrotorXenosFAMDataTable
        Get
            Return Me.tableTmpNorrotorXenosFAM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpNorrotorNcmMovement() As TmpNorrotorNcmMovementDataTable
        Get
            Return Me.tableTmpNorrotorNcmMovement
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
        Dim cln As dsCALSAVORateRef = CType(MyBase.Clone,dsCALSAVORateRef)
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
    
End Class

End Namespace
