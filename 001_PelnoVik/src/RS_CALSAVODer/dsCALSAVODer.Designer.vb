Option Strict Off
Option Explicit On

Namespace RS_CALSAVODer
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
    
    Private tableaaDerTypeCalsavo As aaDerTypeCalsavoDataTable
    
    Private tableaaDerCurHedgeRatioCalsavo As aaDerCurHedgeRatioCalsavoDataTable
    
    Private tableaaDORDAVIOFwdCurveHst As aaDORDAVIOFwdCurveHstDataTable
    
    Private tablepvaaDerSecurityPDFSelect As pvaaDerSecurityPDFSelectDataTable
    
    Private tableaaDerAttributeCodeCalsavo As aaDerAttributeCodeCalsavoDataTable
    
    Private tableaaDerAttributeCalsavo As aaDerAttributeCalsavoDataTable
    
    Private tableaaDerUnderlyingCalsavo As aaDerUnderlyingCalsavoDataTable
    
    Private tableaaDerCouponEventMngtCalsavo As aaDerCouponEventMngtCalsavoDataTable
    
    Private tableaaDerEventMngtCalsavo As aaDerEventMngtCalsavoDataTable
    
    Private tableaaDerSecurityPdf As aaDerSecurityPdfDataTable
    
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
    Public ReadOnly Property aaDerTypeCalsavo() As aaDerTypeCalsavoDataTable
        Get
            Return Me.tableaaDerTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerCurHedgeRatioCalsavo() As aaDerCurHedgeRatioCalsavoDataTable
        Get
            Return Me.tableaaDerCurHedgeRatioCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFwdCurveHst() As aaDORDAVIOFwdCurveHstDataTable
        Get
            Return Me.tableaaDORDAVIOFwdCurveHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvaaDerSecurityPDFSelect() As pvaaDerSecurityPDFSelectDataTable
        Get
            Return Me.tablepvaaDerSecurityPDFSelect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerAttributeCodeCalsavo() As aaDerAttributeCodeCalsavoDataTable
        Get
            Return Me.tableaaDerAttributeCodeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerAttributeCalsavo() As aaDerAttributeCalsavoDataTable
        Get
            Return Me.tableaaDerAttributeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerUnderlyingCalsavo() As aaDerUnderlyingCalsavoDataTable
        Get
            Return Me.tableaaDerUnderlyingCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerCouponEventMngtCalsavo() As aaDerCouponEventMngtCalsavoDataTable
        Get
            Return Me.tableaaDerCouponEventMngtCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerEventMngtCalsavo() As aaDerEventMngtCalsavoDataTable
        Get
            Return Me.tableaaDerEventMngtCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDerSecurityPdf() As aaDerSecurityPdfDataTable
        Get
            Return Me.tableaaDerSecurityPdf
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
        Dim cln As dsCALSAVODer = CType(MyBase.Clone,dsCALSAVODer)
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
        Me.tableaaDerTypeCalsavo = CType(MyBase.Tables("aaDerTypeCalsavo"),aaDerTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDerTypeCalsavo) Is Nothing) Then
                Me.tableaaDerTypeCalsavo.InitVars
            End If
        End If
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
        Me.DataSetName = "dsCALSAVODer"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVODer.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.tableaaDerSecurityPdf = New aaDerSecurityPdfDataTable()
        MyBase.Tables.Add(Me.tableaaDerSecurityPdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerCurHedgeRatioCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFwdCurveHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvaaDerSecurityPDFSelect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerAttributeCodeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerAttributeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerUnderlyingCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerCouponEventMngtCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerEventMngtCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDerSecurityPdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCALSAVODer = New dsCALSAVODer()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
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
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnDerTypeDesc As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDerTypeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
