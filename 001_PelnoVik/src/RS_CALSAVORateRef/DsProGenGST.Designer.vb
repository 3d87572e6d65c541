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
    
    Private tableaaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoDataTable
    
    Private tableaaDORDAVIOExpFundPayeeTaggingCalsavo As aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
    
    Private tableTmpEInvoiceHst As TmpEInvoiceHstDataTable
    
    Private tablesp_GenerateEInvoice As sp_GenerateEInvoiceDataTable
    
    Private tablesp_GenerateCreditNote As sp_GenerateCreditNoteDataTable
    
    Private tableLorvoVexExpPaymentTrn As LorvoVexExpPaymentTrnDataTable
    
    Private tablesp_GetFundExpenses4TranApproval As sp_GetFundExpenses4TranApprovalDataTable
    
    Private tableaaAAAEInvoiceCounterPartyCalsavo As aaAAAEInvoiceCounterPartyCalsavoDataTable
    
    Private tableaaDORDAVIOTaxRateCalsavo As aaDORDAVIOTaxRateCalsavoDataTable
    
    Private tableaaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoDataTable
    
    Private tablefn_CalcUTFUpfrontFee As fn_CalcUTFUpfrontFeeDataTable
    
    Private relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo As Global.System.Data.DataRelation
    
    Private relationFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("aaDORDAVIOExpPayeeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpPayeeCalsavoDataTable(ds.Tables("aaDORDAVIOExpPayeeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExpFundPayeeTaggingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable(ds.Tables("aaDORDAVIOExpFundPayeeTaggingCalsavo")))
            End If
            If (Not (ds.Tables("TmpEInvoiceHst")) Is Nothing) Then
                MyBase.Tables.Add(New TmpEInvoiceHstDataTable(ds.Tables("TmpEInvoiceHst")))
            End If
            If (Not (ds.Tables("sp_GenerateEInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateEInvoiceDataTable(ds.Tables("sp_GenerateEInvoice")))
            End If
            If (Not (ds.Tables("sp_GenerateCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateCreditNoteDataTable(ds.Tables("sp_GenerateCreditNote")))
            End If
            If (Not (ds.Tables("LorvoVexExpPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexExpPaymentTrnDataTable(ds.Tables("LorvoVexExpPaymentTrn")))
            End If
            If (Not (ds.Tables("sp_GetFundExpenses4TranApproval")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFundExpenses4TranApprovalDataTable(ds.Tables("sp_GetFundExpenses4TranApproval")))
            End If
            If (Not (ds.Tables("aaAAAEInvoiceCounterPartyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAEInvoiceCounterPartyCalsavoDataTable(ds.Tables("aaAAAEInvoiceCounterPartyCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTaxRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTaxRateCalsavoDataTable(ds.Tables("aaDORDAVIOTaxRateCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExpPaymentTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpPaymentTypeCalsavoDataTable(ds.Tables("aaDORDAVIOExpPaymentTypeCalsavo")))
            End If
            If (Not (ds.Tables("fn_CalcUTFUpfrontFee")) Is Nothing) Then
                MyBase.Tables.Add(New fn_CalcUTFUpfrontFeeDataTable(ds.Tables("fn_CalcUTFUpfrontFee")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOExpPayeeCalsavo() As aaDORDAVIOExpPayeeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOExpPayeeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOExpFundPayeeTaggingCalsavo() As aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpEInvoiceHst() As TmpEInvoiceHstDataTable
        Get
            Return Me.tableTmpEInvoiceHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateEInvoice() As sp_GenerateEInvoiceDataTable
        Get
            Return Me.tablesp_GenerateEInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateCreditNote() As sp_GenerateCreditNoteDataTable
        Get
            Return Me.tablesp_GenerateCreditNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexExpPaymentTrn() As LorvoVexExpPaymentTrnDataTable
        Get
            Return Me.tableLorvoVexExpPaymentTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetFundExpenses4TranApproval() As sp_GetFundExpenses4TranApprovalDataTable
        Get
            Return Me.tablesp_GetFundExpenses4TranApproval
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaAAAEInvoiceCounterPartyCalsavo() As aaAAAEInvoiceCounterPartyCalsavoDataTable
        Get
            Return Me.tableaaAAAEInvoiceCounterPartyCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOTaxRateCalsavo() As aaDORDAVIOTaxRateCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOTaxRateCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOExpPaymentTypeCalsavo() As aaDORDAVIOExpPaymentTypeCalsavoDataTable
        Get
            Return Me.tableaaDORDAVIOExpPaymentTypeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fn_CalcUTFUpfrontFee() As fn_CalcUTFUpfrontFeeDataTable
        Get
            Return Me.tablefn_CalcUTFUpfrontFee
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
            If (Not (ds.Tables("aaDORDAVIOExpPayeeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpPayeeCalsavoDataTable(ds.Tables("aaDORDAVIOExpPayeeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExpFundPayeeTaggingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable(ds.Tables("aaDORDAVIOExpFundPayeeTaggingCalsavo")))
            End If
            If (Not (ds.Tables("TmpEInvoiceHst")) Is Nothing) Then
                MyBase.Tables.Add(New TmpEInvoiceHstDataTable(ds.Tables("TmpEInvoiceHst")))
            End If
            If (Not (ds.Tables("sp_GenerateEInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateEInvoiceDataTable(ds.Tables("sp_GenerateEInvoice")))
            End If
            If (Not (ds.Tables("sp_GenerateCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateCreditNoteDataTable(ds.Tables("sp_GenerateCreditNote")))
            End If
            If (Not (ds.Tables("LorvoVexExpPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexExpPaymentTrnDataTable(ds.Tables("LorvoVexExpPaymentTrn")))
            End If
            If (Not (ds.Tables("sp_GetFundExpenses4TranApproval")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFundExpenses4TranApprovalDataTable(ds.Tables("sp_GetFundExpenses4TranApproval")))
            End If
            If (Not (ds.Tables("aaAAAEInvoiceCounterPartyCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAEInvoiceCounterPartyCalsavoDataTable(ds.Tables("aaAAAEInvoiceCounterPartyCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTaxRateCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTaxRateCalsavoDataTable(ds.Tables("aaDORDAVIOTaxRateCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOExpPaymentTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOExpPaymentTypeCalsavoDataTable(ds.Tables("aaDORDAVIOExpPaymentTypeCalsavo")))
            End If
            If (Not (ds.Tables("fn_CalcUTFUpfrontFee")) Is Nothing) Then
                MyBase.Tables.Add(New fn_CalcUTFUpfrontFeeDataTable(ds.Tables("fn_CalcUTFUpfrontFee")))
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
    
End Class
End Namespace
