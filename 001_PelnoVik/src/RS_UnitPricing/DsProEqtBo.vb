' A typed DataSet that groups nineteen named tables and exposes each one through a read-only
' property backed by a private field. It can be built in three ways: the default constructor, the
' serialization constructor, or an XML read through ReadXmlSerializable. On the two
' deserialization paths, each known table name is looked up in a scratch DataSet. Any match is
' wrapped in its typed table class and added, the scratch set's dataset-level settings are copied
' over, its content is merged in, and InitVars is called so the fields line up with the new Tables
' collection. The SchemaChanged handler is attached to the Tables and Relations collection-changed
' events only after that setup is done. SchemaSerializationMode starts as IncludeSchema and is
' carried over by Clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_UnitPricing
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategory("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProEqtBo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        ''' <summary>
        ''' Each table field is the cached typed table that its same-named property returns. There
        ''' is one field for each of the nineteen names tested on both deserialization paths. Adding
        ''' a table therefore means adding a field, a property and a matching If block in both the
        ''' serialization constructor and ReadXmlSerializable.
        ''' </summary>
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
        
        ''' <summary>
        ''' The override below keeps the mode in this field rather than in the base class, so Clone
        ''' has to copy it across by hand. A new instance starts with IncludeSchema, which makes the
        ''' deserialization paths take the branch that rebuilds typed tables from the stream's
        ''' schema.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so that building the table set counts as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass has added the tables, so the tables
            ' created during construction do not raise SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing False as the last argument tells the base constructor not to build the
            ' schema itself; the code below does that, picking one of the three routes.
            MyBase.New(info, context, false)
            ' Binary-format data is restored by the base constructor, so only InitVars(False) and
            ' the handlers are needed. The early Return also skips GetSerializationData, which the
            ' XML route relies on.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The "XmlSchema" entry holds the schema text stored when the dataset was serialized;
            ' both remaining branches parse it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' In IncludeSchema mode the schema is parsed into a scratch set, and the recognised
            ' tables are rebuilt as typed tables. In any other mode the schema text is read
            ' straight onto this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                ' The scratch DataSet lets each table name be tested before anything is added to
                ' this instance.
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each block is skipped when the schema lacks that table name. A schema holding
                ' only some of the nineteen tables still loads, adding only the tables it has.
                If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                    ' The untyped scratch table is passed to the typed table's constructor. It is
                    ' the typed result, not the scratch table, that goes into this dataset's
                    ' Tables.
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
                ' The dataset-level name, prefix, namespace, locale, case sensitivity and
                ' constraint flag are copied before Merge runs, so the merge happens under the
                ' stream's settings rather than the defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge uses preserveChanges False and MissingSchemaAction.Add, so anything in the
                ' scratch schema that no If block matched is still added. For example, a table
                ' named "Extra" in the stream would end up in Tables as a plain DataTable with no
                ' typed property.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars runs after the table set has changed, the same step every other path
                ' takes once its tables are in place.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is read from info for both schema modes. The binary branch returned earlier
            ' and never gets here.
            Me.GetSerializationData(info, context)
            ' As in the default constructor, the handlers are attached last, so the tables added
            ' above did not raise SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtCDSPositionHst() As BoEqtCDSPositionHstDataTable
            Get
                ' The getter returns the cached field and does no lookup by name in Tables. What
                ' it returns therefore depends on the InitVars calls made after each change to the
                ' table set.
                Return Me.tableBoEqtCDSPositionHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtDivVoucherTrn() As BoEqtDivVoucherTrnDataTable
            Get
                Return Me.tableBoEqtDivVoucherTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaEqtBonusFreezeUnitTrn() As aaEqtBonusFreezeUnitTrnDataTable
            Get
                ' The lower-case prefix is part of the exact table name matched in the
                ' deserialization blocks. Renaming the property alone leaves those string lookups
                ' unchanged.
                Return Me.tableaaEqtBonusFreezeUnitTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property DBProcess() As DBProcessDataTable
            Get
                Return Me.tableDBProcess
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtCDSPositionMst() As BoEqtCDSPositionMstDataTable
            Get
                Return Me.tableBoEqtCDSPositionMst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoEqtEvtDeclareTrnLookUp() As pBoEqtEvtDeclareTrnLookUpDataTable
            Get
                Return Me.tablepBoEqtEvtDeclareTrnLookUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvaaEqtBonusFreezeUnitTrnView() As pvaaEqtBonusFreezeUnitTrnViewDataTable
            Get
                ' Like every table property here, this one has Browsable(False), which hides it
                ' from the property grid. DesignerSerializationVisibility.Content serializes the
                ' table's contents rather than the reference.
                Return Me.tablepvaaEqtBonusFreezeUnitTrnView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property InvEventLookup() As InvEventLookupDataTable
            Get
                Return Me.tableInvEventLookup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDeclareManualTrn() As BoEqtEvtDeclareManualTrnDataTable
            Get
                Return Me.tableBoEqtEvtDeclareManualTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoEqtEvtDeclareTrnSelectStatus() As pBoEqtEvtDeclareTrnSelectStatusDataTable
            Get
                Return Me.tablepBoEqtEvtDeclareTrnSelectStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDeclareTrn() As BoEqtEvtDeclareTrnDataTable
            Get
                Return Me.tableBoEqtEvtDeclareTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetCorpEvtSplitData() As spGetCorpEvtSplitDataDataTable
            Get
                Return Me.tablespGetCorpEvtSplitData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexInvEventTrn() As LorvoVexInvEventTrnDataTable
            Get
                Return Me.tableLorvoVexInvEventTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpCorpEvent() As TmpCorpEventDataTable
            Get
                ' The getter has no setter and no null check, so callers get whatever the field
                ' holds at the time of the call.
                Return Me.tableTmpCorpEvent
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TELVORALocalDivReceived() As TELVORALocalDivReceivedDataTable
            Get
                Return Me.tableTELVORALocalDivReceived
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TELVORALocalDivClaim() As TELVORALocalDivClaimDataTable
            Get
                Return Me.tableTELVORALocalDivClaim
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaEQTHandlingFeeCalsavo() As aaEQTHandlingFeeCalsavoDataTable
            Get
                Return Me.tableaaEQTHandlingFeeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaEqtFreezeTrnLog() As aaEqtFreezeTrnLogDataTable
            Get
                Return Me.tableaaEqtFreezeTrnLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoEqtEvtDecTmp() As BoEqtEvtDecTmpDataTable
            Get
                Return Me.tableBoEqtEvtDecTmp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                ' The getter returns the private field in place of base storage; the field's
                ' default and Clone's copy of it are what set its value.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' The setter only records the new value. Nothing here re-reads or rebuilds the
                ' tables when the mode changes.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Shadows only changes the designer attribute to Hidden; the same base collection
                ' is returned.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' As with Tables, this shadow adds only the Hidden designer attribute and returns
                ' the base Relations collection.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Runs the same BeginInit, InitClass, EndInit sequence as the default constructor, but
            ' does not attach the SchemaChanged handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' The cast succeeds because the base clone creates an object of this instance's
            ' runtime type, which is DsProEqtBo or a subclass of it.
            Dim cln As DsProEqtBo = CType(MyBase.Clone,DsProEqtBo)
            ' InitVars is called on the copy, not on Me, so the work is done against the copy's
            ' own Tables collection.
            cln.InitVars
            ' The mode lives in a private field that the base clone does not copy, so it is set
            ' here. Without this line a clone of an ExcludeSchema dataset would go back to
            ' IncludeSchema.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops designer serialization from writing out the Tables collection.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' For the same reason, the Relations collection is not written out by designer
            ' serialization either.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' The reader is inspected to choose the mode. IncludeSchema rebuilds the typed tables
            ' from the XML; any other mode reads into the existing schema.
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties this dataset first, so the Add calls below do not collide with
                ' existing tables. Without it, adding a second BoEqtCDSPositionHst table would
                ' fail with a duplicate-name error.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml loads both schema and rows into the scratch set. The blocks below then
                ' test only the table names, just as the serialization constructor does.
                ds.ReadXml(reader)
                If (Not (ds.Tables("BoEqtCDSPositionHst")) Is Nothing) Then
                    ' As in the serialization constructor, the typed table built from the scratch
                    ' table is what gets added, and any block whose name is missing is skipped.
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
                ' The settings are copied before Merge, in the same order as in the serialization
                ' constructor, so the two paths behave the same way.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings in the rows plus any tables or columns
                ' that none of the nineteen blocks matched.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' In this branch no Reset happens, so the XML is read into the tables this dataset
                ' already holds. InitVars follows just as it does in the other branch.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written out to an in-memory stream and then parsed back as an
            ' XmlSchema object.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' The writer leaves the stream positioned at its end. Rewinding to 0 is what lets
            ' XmlSchema.Read see the schema text instead of an empty remainder.
            stream.Position = 0
            ' With Nothing as the validation handler, a schema error raises an exception instead
            ' of being reported and skipped.
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The parameterless overload is InitVars(True). The binary deserialization branch is
            ' the one place here that calls InitVars(False) instead.
            Me.InitVars(true)
        End Sub
        
    End Class
    
End Namespace
