Namespace RS_GarleNo
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenGST"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Private tableBoAAAGSTPmtRecTypeCalsavo As BoAAAGSTPmtRecTypeCalsavoDataTable
    
    Private tableBoAAAGSTPmtTypeCalsavo As BoAAAGSTPmtTypeCalsavoDataTable
    
    Private tableBoAAAGSTPaymentTrn As BoAAAGSTPaymentTrnDataTable
    
    Private tableaaAAAVATRateCalsavo As aaAAAVATRateCalsavoDataTable
    
    Private tableBoAAAGSTGAFTrn As BoAAAGSTGAFTrnDataTable
    
    Private tableaaAAAGSTClientCalsavo As aaAAAGSTClientCalsavoDataTable
    
    Private tablesp_GenerateGAFTxt As sp_GenerateGAFTxtDataTable
    
    Private tablesp_GenerateGSTGAF As sp_GenerateGSTGAFDataTable
    
    Private tablespSplitServNGSTFee As spSplitServNGSTFeeDataTable
    
    Private relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("BoAAAGSTPmtRecTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPmtRecTypeCalsavoDataTable(ds.Tables("BoAAAGSTPmtRecTypeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTPmtTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPmtTypeCalsavoDataTable(ds.Tables("BoAAAGSTPmtTypeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPaymentTrnDataTable(ds.Tables("BoAAAGSTPaymentTrn")))
            End If
            If (Not (ds.Tables("aaAAAVATRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAVATRateCalsavoDataTable(ds.Tables("aaAAAVATRateCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTGAFTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTGAFTrnDataTable(ds.Tables("BoAAAGSTGAFTrn")))
            End If
            If (Not (ds.Tables("aaAAAGSTClientCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAGSTClientCalsavoDataTable(ds.Tables("aaAAAGSTClientCalsavo")))
            End If
            If (Not (ds.Tables("sp_GenerateGAFTxt")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateGAFTxtDataTable(ds.Tables("sp_GenerateGAFTxt")))
            End If
            If (Not (ds.Tables("sp_GenerateGSTGAF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateGSTGAFDataTable(ds.Tables("sp_GenerateGSTGAF")))
            End If
            If (Not (ds.Tables("spSplitServNGSTFee")) Is Nothing) Then
                MyBase.Tables.Add(New spSplitServNGSTFeeDataTable(ds.Tables("spSplitServNGSTFee")))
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
    Public ReadOnly Property BoAAAGSTPmtRecTypeCalsavo() As BoAAAGSTPmtRecTypeCalsavoDataTable
        Get
            Return Me.tableBoAAAGSTPmtRecTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAGSTPmtTypeCalsavo() As BoAAAGSTPmtTypeCalsavoDataTable
        Get
            Return Me.tableBoAAAGSTPmtTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAGSTPaymentTrn() As BoAAAGSTPaymentTrnDataTable
        Get
            Return Me.tableBoAAAGSTPaymentTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaAAAVATRateCalsavo() As aaAAAVATRateCalsavoDataTable
        Get
            Return Me.tableaaAAAVATRateCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAGSTGAFTrn() As BoAAAGSTGAFTrnDataTable
        Get
            Return Me.tableBoAAAGSTGAFTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaAAAGSTClientCalsavo() As aaAAAGSTClientCalsavoDataTable
        Get
            Return Me.tableaaAAAGSTClientCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateGAFTxt() As sp_GenerateGAFTxtDataTable
        Get
            Return Me.tablesp_GenerateGAFTxt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateGSTGAF() As sp_GenerateGSTGAFDataTable
        Get
            Return Me.tablesp_GenerateGSTGAF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spSplitServNGSTFee() As spSplitServNGSTFeeDataTable
        Get
            Return Me.tablespSplitServNGSTFee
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
        Dim cln As DsProGenGST = CType(MyBase.Clone,DsProGenGST)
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
            If (Not (ds.Tables("BoAAAGSTPmtRecTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPmtRecTypeCalsavoDataTable(ds.Tables("BoAAAGSTPmtRecTypeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTPmtTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPmtTypeCalsavoDataTable(ds.Tables("BoAAAGSTPmtTypeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTPaymentTrnDataTable(ds.Tables("BoAAAGSTPaymentTrn")))
            End If
            If (Not (ds.Tables("aaAAAVATRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAVATRateCalsavoDataTable(ds.Tables("aaAAAVATRateCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGSTGAFTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGSTGAFTrnDataTable(ds.Tables("BoAAAGSTGAFTrn")))
            End If
            If (Not (ds.Tables("aaAAAGSTClientCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAGSTClientCalsavoDataTable(ds.Tables("aaAAAGSTClientCalsavo")))
            End If
            If (Not (ds.Tables("sp_GenerateGAFTxt")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateGAFTxtDataTable(ds.Tables("sp_GenerateGAFTxt")))
            End If
            If (Not (ds.Tables("sp_GenerateGSTGAF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateGSTGAFDataTable(ds.Tables("sp_GenerateGSTGAF")))
            End If
            If (Not (ds.Tables("spSplitServNGSTFee")) Is Nothing) Then
                MyBase.Tables.Add(New spSplitServNGSTFeeDataTable(ds.Tables("spSplitServNGSTFee")))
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
        Me.tableBoAAAGSTPmtRecTypeCalsavo = CType(MyBase.Tables("BoAAAGSTPmtRecTypeCalsavo"),BoAAAGSTPmtRecTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGSTPmtRecTypeCalsavo) Is Nothing) Then
                Me.tableBoAAAGSTPmtRecTypeCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAGSTPmtTypeCalsavo = CType(MyBase.Tables("BoAAAGSTPmtTypeCalsavo"),BoAAAGSTPmtTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGSTPmtTypeCalsavo) Is Nothing) Then
                Me.tableBoAAAGSTPmtTypeCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAGSTPaymentTrn = CType(MyBase.Tables("BoAAAGSTPaymentTrn"),BoAAAGSTPaymentTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGSTPaymentTrn) Is Nothing) Then
                Me.tableBoAAAGSTPaymentTrn.InitVars
            End If
        End If
        Me.tableaaAAAVATRateCalsavo = CType(MyBase.Tables("aaAAAVATRateCalsavo"),aaAAAVATRateCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAVATRateCalsavo) Is Nothing) Then
                Me.tableaaAAAVATRateCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAGSTGAFTrn = CType(MyBase.Tables("BoAAAGSTGAFTrn"),BoAAAGSTGAFTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGSTGAFTrn) Is Nothing) Then
                Me.tableBoAAAGSTGAFTrn.InitVars
            End If
        End If
        Me.tableaaAAAGSTClientCalsavo = CType(MyBase.Tables("aaAAAGSTClientCalsavo"),aaAAAGSTClientCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAGSTClientCalsavo) Is Nothing) Then
                Me.tableaaAAAGSTClientCalsavo.InitVars
            End If
        End If
        Me.tablesp_GenerateGAFTxt = CType(MyBase.Tables("sp_GenerateGAFTxt"),sp_GenerateGAFTxtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateGAFTxt) Is Nothing) Then
                Me.tablesp_GenerateGAFTxt.InitVars
            End If
        End If
        Me.tablesp_GenerateGSTGAF = CType(MyBase.Tables("sp_GenerateGSTGAF"),sp_GenerateGSTGAFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateGSTGAF) Is Nothing) Then
                Me.tablesp_GenerateGSTGAF.InitVars
            End If
        End If
        Me.tablespSplitServNGSTFee = CType(MyBase.Tables("spSplitServNGSTFee"),spSplitServNGSTFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespSplitServNGSTFee) Is Nothing) Then
                Me.tablespSplitServNGSTFee.InitVars
            End If
        End If
        Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo = Me.Relations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo")
        Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo = Me.Relations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenGST"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenGST.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoAAAGSTPmtRecTypeCalsavo = New BoAAAGSTPmtRecTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGSTPmtRecTypeCalsavo)
        Me.tableBoAAAGSTPmtTypeCalsavo = New BoAAAGSTPmtTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGSTPmtTypeCalsavo)
        Me.tableBoAAAGSTPaymentTrn = New BoAAAGSTPaymentTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGSTPaymentTrn)
        Me.tableaaAAAVATRateCalsavo = New aaAAAVATRateCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaAAAVATRateCalsavo)
        Me.tableBoAAAGSTGAFTrn = New BoAAAGSTGAFTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGSTGAFTrn)
        Me.tableaaAAAGSTClientCalsavo = New aaAAAGSTClientCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaAAAGSTClientCalsavo)
        Me.tablesp_GenerateGAFTxt = New sp_GenerateGAFTxtDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateGAFTxt)
        Me.tablesp_GenerateGSTGAF = New sp_GenerateGSTGAFDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateGSTGAF)
        Me.tablespSplitServNGSTFee = New spSplitServNGSTFeeDataTable()
        MyBase.Tables.Add(Me.tablespSplitServNGSTFee)
        Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo = New Global.System.Data.DataRelation("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo", New Global.System.Data.DataColumn() {Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGSTPaymentTrn.qRecTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo)
        Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo = New Global.System.Data.DataRelation("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo", New Global.System.Data.DataColumn() {Me.tableBoAAAGSTPmtTypeCalsavo.qPaymentTypeColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGSTPaymentTrn.qPaymentTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGSTPmtRecTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGSTPmtTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGSTPaymentTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaAAAVATRateCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGSTGAFTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaAAAGSTClientCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GenerateGAFTxt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GenerateGSTGAF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespSplitServNGSTFee() As Boolean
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
        Dim ds As DsProGenGST = New DsProGenGST()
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
    Partial Public Class BoAAAGSTPmtRecTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTPmtRecTypeCalsavoRow)
        
        Private columnqPmtRecType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPmtRecTypeCalsavoRowChanging As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPmtRecTypeCalsavoRowChanged As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPmtRecTypeCalsavoRowDeleting As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGSTPmtRecTypeCalsavoRowDeleted As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
