Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProEqtBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Private tableBoEqtCDSPositionHst As BoEqtCDSPositionHstDataTable
    
    Private tableBoEqtDivVoucherTrn As BoEqtDivVoucherTrnDataTable
    
    Private tableaaEqtBonusFreezeUnitTrn As aaEqtBonusFreezeUnitTrnDataTable
    
    Private tableDBProcess As DBProcessDataTable
    
    Private tableBoEqtCDSPositionMst As BoEqtCDSPositionMstDataTable
    
    Private tablepBoEqtEvtDeclareTrnLookUp As pBoEqtEvtDeclareTrnLookUpDataTable
    
    Private tablepvaaEqtBonusFreezeUnitTrnView As pvaaEqtBonusFreezeUnitTrnViewDataTable
    
    Private tableInvEventLookup As InvEventLookupDataTable
    
    Private tableBoEqtEvtDeclareManualTrn As BoEqtEvtDeclareManualTrnDataTable
    
    Private tablepBoEqtEvtDeclareTrnSelectStatus As pBoEqtEvtDeclareTrnSelectStatusDataTable
    
    Private tableBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable
    
    Private tablespGetCorpEvtSplitData As spGetCorpEvtSplitDataDataTable
    
    Private tableLorvoVexInvEventTrn As LorvoVexInvEventTrnDataTable
    
    Private tableTmpCorpEvent As TmpCorpEventDataTable
    
    Private tableTELVORALocalDivReceived As TELVORALocalDivReceivedDataTable
    
    Private tableTELVORALocalDivClaim As TELVORALocalDivClaimDataTable
    
    Private tableaaEQTHandlingFeeCalsavo As aaEQTHandlingFeeCalsavoDataTable
    
    Private tableaaEqtFreezeTrnLog As aaEqtFreezeTrnLogDataTable
    
    Private tableBoEqtEvtDecTmp As BoEqtEvtDecTmpDataTable
    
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
            If (Not (ds.Tables("TmpCorpEvent")) Is Nothing) Then
                MyBase.Tables.Add(New TmpCorpEventDataTable(ds.Tables("TmpCorpEvent")))
            End If
            If (Not (ds.Tables("TELVORALocalDivReceived")) Is Nothing) Then
                MyBase.Tables.Add(New TELVORALocalDivReceivedDataTable(ds.Tables("TELVORALocalDivReceived")))
            End If
            If (Not (ds.Tables("TELVORALocalDivClaim")) Is Nothing) Then
                MyBase.Tables.Add(New TELVORALocalDivClaimDataTable(ds.Tables("TELVORALocalDivClaim")))
            End If
            If (Not (ds.Tables("aaEQTHandlingFeeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaEQTHandlingFeeCalsavoDataTable(ds.Tables("aaEQTHandlingFeeCalsavo")))
            End If
            If (Not (ds.Tables("aaEqtFreezeTrnLog")) Is Nothing) Then
                MyBase.Tables.Add(New aaEqtFreezeTrnLogDataTable(ds.Tables("aaEqtFreezeTrnLog")))
            End If
            If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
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
    Public ReadOnly Property BoEqtCDSPositionHst() As BoEqtCDSPositionHstDataTable
        Get
            Return Me.tableBoEqtCDSPositionHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtDivVoucherTrn() As BoEqtDivVoucherTrnDataTable
        Get
            Return Me.tableBoEqtDivVoucherTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaEqtBonusFreezeUnitTrn() As aaEqtBonusFreezeUnitTrnDataTable
        Get
            Return Me.tableaaEqtBonusFreezeUnitTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DBProcess() As DBProcessDataTable
        Get
            Return Me.tableDBProcess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtCDSPositionMst() As BoEqtCDSPositionMstDataTable
        Get
            Return Me.tableBoEqtCDSPositionMst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoEqtEvtDeclareTrnLookUp() As pBoEqtEvtDeclareTrnLookUpDataTable
        Get
            Return Me.tablepBoEqtEvtDeclareTrnLookUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvaaEqtBonusFreezeUnitTrnView() As pvaaEqtBonusFreezeUnitTrnViewDataTable
        Get
            Return Me.tablepvaaEqtBonusFreezeUnitTrnView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvEventLookup() As InvEventLookupDataTable
        Get
            Return Me.tableInvEventLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDeclareManualTrn() As BoEqtEvtDeclareManualTrnDataTable
        Get
            Return Me.tableBoEqtEvtDeclareManualTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoEqtEvtDeclareTrnSelectStatus() As pBoEqtEvtDeclareTrnSelectStatusDataTable
        Get
            Return Me.tablepBoEqtEvtDeclareTrnSelectStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDeclareTrn() As BoEqtEvtDeclareTrnDataTable
        Get
            Return Me.tableBoEqtEvtDeclareTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetCorpEvtSplitData() As spGetCorpEvtSplitDataDataTable
        Get
            Return Me.tablespGetCorpEvtSplitData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexInvEventTrn() As LorvoVexInvEventTrnDataTable
        Get
            Return Me.tableLorvoVexInvEventTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpCorpEvent() As TmpCorpEventDataTable
        Get
            Return Me.tableTmpCorpEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TELVORALocalDivReceived() As TELVORALocalDivReceivedDataTable
        Get
            Return Me.tableTELVORALocalDivReceived
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TELVORALocalDivClaim() As TELVORALocalDivClaimDataTable
        Get
            Return Me.tableTELVORALocalDivClaim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaEQTHandlingFeeCalsavo() As aaEQTHandlingFeeCalsavoDataTable
        Get
            Return Me.tableaaEQTHandlingFeeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaEqtFreezeTrnLog() As aaEqtFreezeTrnLogDataTable
        Get
            Return Me.tableaaEqtFreezeTrnLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoEqtEvtDecTmp() As BoEqtEvtDecTmpDataTable
        Get
            Return Me.tableBoEqtEvtDecTmp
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
        Dim cln As DsProEqtBo = CType(MyBase.Clone,DsProEqtBo)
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
            If (Not (ds.Tables("TmpCorpEvent")) Is Nothing) Then
                MyBase.Tables.Add(New TmpCorpEventDataTable(ds.Tables("TmpCorpEvent")))
            End If
            If (Not (ds.Tables("TELVORALocalDivReceived")) Is Nothing) Then
                MyBase.Tables.Add(New TELVORALocalDivReceivedDataTable(ds.Tables("TELVORALocalDivReceived")))
            End If
            If (Not (ds.Tables("TELVORALocalDivClaim")) Is Nothing) Then
                MyBase.Tables.Add(New TELVORALocalDivClaimDataTable(ds.Tables("TELVORALocalDivClaim")))
            End If
            If (Not (ds.Tables("aaEQTHandlingFeeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaEQTHandlingFeeCalsavoDataTable(ds.Tables("aaEQTHandlingFeeCalsavo")))
            End If
            If (Not (ds.Tables("aaEqtFreezeTrnLog")) Is Nothing) Then
                MyBase.Tables.Add(New aaEqtFreezeTrnLogDataTable(ds.Tables("aaEqtFreezeTrnLog")))
            End If
            If (Not (ds.Tables("BoEqtEvtDecTmp")) Is Nothing) Then
                MyBase.Tables.Add(New BoEqtEvtDecTmpDataTable(ds.Tables("BoEqtEvtDecTmp")))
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
    
End Class

End Namespace
