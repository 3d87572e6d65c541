Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CapitalService
    
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProCshFo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' There is one field per table in the set, each typed to its table class. The read-only
        ''' properties below return these fields as they are.
        ''' </summary>
        Private tablesp_GenCashProjection As sp_GenCashProjectionDataTable
        
        ''' <summary>
        ''' Nothing shown here assigns this field or any other table field, so each starts as
        ''' Nothing and its property returns Nothing until the field is set. The deserializing
        ''' constructor adds typed tables to Tables but does not set these fields itself.
        ''' </summary>
        Private tablesp_GenCashProjectionSummary As sp_GenCashProjectionSummaryDataTable
        
        Private tablesp_RptRCCashFlowDetails As sp_RptRCCashFlowDetailsDataTable
        
        Private tablesp_GetMaxPrintPageFlag As sp_GetMaxPrintPageFlagDataTable
        
        Private tablesp_RptCshHolding As sp_RptCshHoldingDataTable
        
        Private tableFoCshProposeTrn As FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' The field name is "table" followed by the table name, with its leading underscore kept,
        ''' which gives table_FoCshBankDetail.
        ''' </summary>
        Private table_FoCshBankDetail As _FoCshBankDetailDataTable
        
        Private tablesp_GenCashProjectionSummaryTodaySettFlag As sp_GenCashProjectionSummaryTodaySettFlagDataTable
        
        Private tablesp_GenRCSODCashAvailable As sp_GenRCSODCashAvailableDataTable
        
        Private tablesp_GenRCBankDetail As sp_GenRCBankDetailDataTable
        
        Private tablesp_GetTBBankAmountForAutoCapBetweenFund As sp_GetTBBankAmountForAutoCapBetweenFundDataTable
        
        Private tableFoCshFundView As FoCshFundViewDataTable
        
        Private tableGetCshMstFundView As GetCshMstFundViewDataTable
        
        Private tableFoCshPositionTrn As FoCshPositionTrnDataTable
        
        Private tableFoCshPositionTrnHst As FoCshPositionTrnHstDataTable
        
        ''' <summary>
        ''' This name begins with the same text as table_FoCshBankDetail but is a separate field
        ''' holding a separate table. The two are never linked by the members shown.
        ''' </summary>
        Private table_FoCshBankDetail_BloombergAIM_CNCR As _FoCshBankDetail_BloombergAIM_CNCRDataTable
        
        Private tablesp_GetGLBankBalance As sp_GetGLBankBalanceDataTable
        
        Private tablesp_GenCashProjectionSummarywithGLBankBalance As sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        
        Private tablerptCshPlacementSlipToTrustee As rptCshPlacementSlipToTrusteeDataTable
        
        Private tableCashPoolFund As CashPoolFundDataTable
        
        Private tablesp_GenCashPoolFundComponent As sp_GenCashPoolFundComponentDataTable
        
        Private tableFoCshBufferSettingCalsavo As FoCshBufferSettingCalsavoDataTable
        
        Private tablesp_GenCashProjectionSummaryTotalSumSameDate As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        
        Private tablesp_GetPlacementandProposeDeal As sp_GetPlacementandProposeDealDataTable
        
        Private tablesp_FENNODEXCashFlowRPFPCBCC As sp_FENNODEXCashFlowRPFPCBCCDataTable
        
        Private tableTmpCYDATRAWithdrawalProcess As TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' This is the last table field. Its order matches the order of the Add calls in the
        ''' deserializing constructor and the order of the properties below.
        ''' </summary>
        Private tableBreachDT As BreachDTDataTable
        
        ''' <summary>
        ''' The default is IncludeSchema, so a serialized copy carries its own schema in
        ''' "XmlSchema". The deserializing constructor reads that schema back from that entry.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' The parameterless constructor takes its schema from InitClass and not from any input, so
        ''' every instance made this way holds the same set of tables with no rows.
        ''' DebuggerNonUserCode makes the debugger step over it by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base DataSet constructor creates the empty Tables and Relations collections that
            ' the later steps add to.
            MyBase.New
            ' BeginInit and EndInit bracket the schema build so the set is marked as initializing
            ' until all tables exist.
            Me.BeginInit
            ' Once this call returns, a caller of New() gets the fixed tables already in place,
            ' each still holding no rows.
            Me.InitClass
            ' The handlers are attached after InitClass, so building the fixed tables and
            ' relations does not raise SchemaChanged. They are still attached inside
            ' BeginInit/EndInit.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' One delegate serves both Tables and Relations. SchemaChanged therefore cannot tell
            ' from the delegate which collection changed, and must look at its sender or event
            ' arguments.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' No Try block surrounds these steps. If InitClass throws, the exception leaves New
            ' before EndInit runs and before the handlers are attached.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The serialization infrastructure calls this constructor through ISerializable when it
        ''' rebuilds an instance. Being Protected, it cannot be called by ordinary code outside this
        ''' class and its subclasses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' False stops the base constructor from building the schema itself. The steps below
            ' build it instead, either from the binary payload or from the "XmlSchema" string.
            MyBase.New(info, context, false)
            ' By the time this check runs, the field initializers have already run after the base
            ' call, so _schemaSerializationMode holds IncludeSchema. IsBinarySerialized looks at
            ' the payload to see whether the sender wrote it with a Binary RemotingFormat.
            If (Me.IsBinarySerialized(info, context) = true) Then
                ' A binary payload already holds both schema and rows, and the base constructor
                ' has restored them. This branch therefore attaches the change handlers and
                ' returns early. It skips both the XML schema parsing and GetSerializationData,
                ' which would otherwise read the rows a second time.
                Me.InitVars(false)
                ' The delegate is local to this branch. It points at the same SchemaChanged method
                ' as in the other two places where handlers are attached.
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                ' Me.Tables is the shadowing property, which returns MyBase.Tables. This line and
                ' the MyBase.Tables lines elsewhere therefore reach the same collection.
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Because of this early Return, everything below, including the row read through
                ' GetSerializationData, runs only for payloads in XML form.
                Return
            End If
            ' The schema string is read before the mode check because both branches need it.
            ' SerializationInfo.GetValue throws a SerializationException if the payload has no
            ' "XmlSchema" entry.
            Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
            ' DetermineSchemaSerializationMode reads the mode the sender recorded in the payload,
            ' not this instance's field. A sender that used ExcludeSchema therefore sends control
            ' to the Else branch.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' With IncludeSchema, the schema is first parsed into a scratch DataSet. Each
                ' known table can then be wrapped in its typed table class before being added
                ' here.
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' Only columns, keys and constraints are read into the scratch set here, not rows.
                ' A malformed schema string throws at this point, before any table has been added
                ' to this set.
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' The lookup is by exact table name. A table missing from the received schema is
                ' skipped rather than created empty. A table under any other name is not wrapped
                ' here and only arrives through the Merge below.
                If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                    ' Tables.Add throws DuplicateNameException if a table with that name is
                    ' already present. That cannot happen on the first pass here, because passing
                    ' False to the base constructor left this set without tables.
                    MyBase.Tables.Add(New sp_GenCashProjectionDataTable(ds.Tables("sp_GenCashProjection")))
                End If
                If (Not (ds.Tables("sp_GenCashProjectionSummary")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionSummaryDataTable(ds.Tables("sp_GenCashProjectionSummary")))
                End If
                ' The order of these Add calls sets the index each table gets in Tables, so code
                ' that reads Tables by position depends on it. For example, if the payload lacks
                ' sp_GenCashProjection, then sp_GenCashProjectionSummary gets index 0 instead of
                ' 1.
                If (Not (ds.Tables("sp_RptRCCashFlowDetails")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RptRCCashFlowDetailsDataTable(ds.Tables("sp_RptRCCashFlowDetails")))
                End If
                If (Not (ds.Tables("sp_GetMaxPrintPageFlag")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetMaxPrintPageFlagDataTable(ds.Tables("sp_GetMaxPrintPageFlag")))
                End If
                If (Not (ds.Tables("sp_RptCshHolding")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_RptCshHoldingDataTable(ds.Tables("sp_RptCshHolding")))
                End If
                If (Not (ds.Tables("FoCshProposeTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCshProposeTrnDataTable(ds.Tables("FoCshProposeTrn")))
                End If
                ' The leading underscore is part of the lookup key, so a table the sender named
                ' "FoCshBankDetail" would not match this check. It would only arrive through the
                ' Merge.
                If (Not (ds.Tables("_FoCshBankDetail")) Is Nothing) Then
                    MyBase.Tables.Add(New _FoCshBankDetailDataTable(ds.Tables("_FoCshBankDetail")))
                End If
                If (Not (ds.Tables("sp_GenCashProjectionSummaryTodaySettFlag")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionSummaryTodaySettFlagDataTable(ds.Tables("sp_GenCashProjectionSummaryTodaySettFlag")))
                End If
                If (Not (ds.Tables("sp_GenRCSODCashAvailable")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenRCSODCashAvailableDataTable(ds.Tables("sp_GenRCSODCashAvailable")))
                End If
                If (Not (ds.Tables("sp_GenRCBankDetail")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenRCBankDetailDataTable(ds.Tables("sp_GenRCBankDetail")))
                End If
                If (Not (ds.Tables("sp_GetTBBankAmountForAutoCapBetweenFund")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetTBBankAmountForAutoCapBetweenFundDataTable(ds.Tables("sp_GetTBBankAmountForAutoCapBetweenFund")))
                End If
                If (Not (ds.Tables("FoCshFundView")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCshFundViewDataTable(ds.Tables("FoCshFundView")))
                End If
                If (Not (ds.Tables("GetCshMstFundView")) Is Nothing) Then
                    MyBase.Tables.Add(New GetCshMstFundViewDataTable(ds.Tables("GetCshMstFundView")))
                End If
                If (Not (ds.Tables("FoCshPositionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCshPositionTrnDataTable(ds.Tables("FoCshPositionTrn")))
                End If
                If (Not (ds.Tables("FoCshPositionTrnHst")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCshPositionTrnHstDataTable(ds.Tables("FoCshPositionTrnHst")))
                End If
                ' The lookup compares whole names. This table and _FoCshBankDetail, which begins
                ' with the same text, are therefore found and added separately.
                If (Not (ds.Tables("_FoCshBankDetail_BloombergAIM_CNCR")) Is Nothing) Then
                    MyBase.Tables.Add(New _FoCshBankDetail_BloombergAIM_CNCRDataTable(ds.Tables("_FoCshBankDetail_BloombergAIM_CNCR")))
                End If
                If (Not (ds.Tables("sp_GetGLBankBalance")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetGLBankBalanceDataTable(ds.Tables("sp_GetGLBankBalance")))
                End If
                If (Not (ds.Tables("sp_GenCashProjectionSummarywithGLBankBalance")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionSummarywithGLBankBalanceDataTable(ds.Tables("sp_GenCashProjectionSummarywithGLBankBalance")))
                End If
                If (Not (ds.Tables("rptCshPlacementSlipToTrustee")) Is Nothing) Then
                    MyBase.Tables.Add(New rptCshPlacementSlipToTrusteeDataTable(ds.Tables("rptCshPlacementSlipToTrustee")))
                End If
                If (Not (ds.Tables("CashPoolFund")) Is Nothing) Then
                    MyBase.Tables.Add(New CashPoolFundDataTable(ds.Tables("CashPoolFund")))
                End If
                If (Not (ds.Tables("sp_GenCashPoolFundComponent")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashPoolFundComponentDataTable(ds.Tables("sp_GenCashPoolFundComponent")))
                End If
                If (Not (ds.Tables("FoCshBufferSettingCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCshBufferSettingCalsavoDataTable(ds.Tables("FoCshBufferSettingCalsavo")))
                End If
                If (Not (ds.Tables("sp_GenCashProjectionSummaryTotalSumSameDate")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionSummaryTotalSumSameDateDataTable(ds.Tables("sp_GenCashProjectionSummaryTotalSumSameDate")))
                End If
                If (Not (ds.Tables("sp_GetPlacementandProposeDeal")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GetPlacementandProposeDealDataTable(ds.Tables("sp_GetPlacementandProposeDeal")))
                End If
                If (Not (ds.Tables("sp_FENNODEXCashFlowRPFPCBCC")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_FENNODEXCashFlowRPFPCBCCDataTable(ds.Tables("sp_FENNODEXCashFlowRPFPCBCC")))
                End If
                If (Not (ds.Tables("TmpCYDATRAWithdrawalProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpCYDATRAWithdrawalProcessDataTable(ds.Tables("TmpCYDATRAWithdrawalProcess")))
                End If
                ' BreachDT is the last typed table checked. Any further table in the received
                ' schema reaches this set only through the Merge that follows, and it arrives as a
                ' plain DataTable.
                If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                    MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
                End If
                ' These set-wide properties are copied from the received schema before the Merge.
                ' That way the merged tables and the later row load use the sender's name,
                ' namespace, locale and case rules.
                Me.DataSetName = ds.DataSetName
                ' Prefix is the XML namespace prefix used for this set's elements when it writes
                ' XML.
                Me.Prefix = ds.Prefix
                ' Namespace is the XML namespace this set's elements use when it writes or reads
                ' XML.
                Me.Namespace = ds.Namespace
                ' Locale drives string comparison in Select, sorting and unique checks, so the
                ' rows loaded next are compared under the sender's culture and not under this
                ' process's culture.
                Me.Locale = ds.Locale
                ' With CaseSensitive set to False, "abc" and "ABC" count as equal for unique
                ' constraints. A key column holding both values would then throw once constraints
                ' are enforced.
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints follows the sender as well. If the sender had it switched
                ' off, rows that break a constraint load here without throwing.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add keeps anything in the received schema that the typed
                ' tables above did not bring in, such as relations or an unknown table. Without it
                ' those would be dropped. Passing False for preserveChanges lets the incoming
                ' values win over anything already in this instance.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' This runs after every table has been added and merged, and before the row data
                ' is read.
                Me.InitVars
            Else
                ' In any other mode the schema is read straight into this instance. The typed
                ' table wrappers above are created only in the IncludeSchema branch.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' The rows are read only after the schema exists, because every row needs its columns
            ' in place first. This call must stay below both schema branches.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last so that adding tables and merging during
            ' deserialization raises no SchemaChanged calls.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Here the code mixes MyBase.Tables with Me.Relations on the next line. This changes
            ' nothing, because both shadowing properties return the base collections.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Browsable(False) hides the table from property grids. Content visibility lets a designer
        ''' serialize what the table holds, not the reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjection() As sp_GenCashProjectionDataTable
            Get
                ' This returns the field directly, so callers share the one table instance held by
                ' this set. The same holds for every table property below.
                Return Me.tablesp_GenCashProjection
            End Get
        End Property
        
        ''' <summary>
        ''' Like sp_GenCashProjection, this property is hidden from property grids. Its content, not
        ''' its reference, is what a designer would persist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummary() As sp_GenCashProjectionSummaryDataTable
            Get
                ' The getter does no lookup by name. Renaming the table through TableName does not
                ' change what this returns, because it returns the same object under its new name.
                Return Me.tablesp_GenCashProjectionSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RptRCCashFlowDetails() As sp_RptRCCashFlowDetailsDataTable
            Get
                ' Rows added to the returned table belong to this set, so they travel with it when
                ' the set is serialized, copied or merged.
                Return Me.tablesp_RptRCCashFlowDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetMaxPrintPageFlag() As sp_GetMaxPrintPageFlagDataTable
            Get
                ' This returns the same object on every call. Code that holds the result keeps
                ' seeing later row changes made through any other reference to this set.
                Return Me.tablesp_GetMaxPrintPageFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RptCshHolding() As sp_RptCshHoldingDataTable
            Get
                ' A call to Clear on the set removes this table's rows, but the table object and
                ' its columns stay, so a reference held by a caller remains usable.
                Return Me.tablesp_RptCshHolding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshProposeTrn() As FoCshProposeTrnDataTable
            Get
                ' DataTable supports concurrent reads but not concurrent writes. Code that shares
                ' this table across threads and writes to it needs its own locking.
                Return Me.tableFoCshProposeTrn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _FoCshBankDetail() As _FoCshBankDetailDataTable
            Get
                ' Any Merge into this set matches tables by name, so rows merged in for
                ' _FoCshBankDetail land in the object this getter returns.
                Return Me.table_FoCshBankDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummaryTodaySettFlag() As sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Get
                ' AcceptChanges on the set also commits pending edits here. It turns Added and
                ' Modified rows to Unchanged and drops rows marked Deleted.
                Return Me.tablesp_GenCashProjectionSummaryTodaySettFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenRCSODCashAvailable() As sp_GenRCSODCashAvailableDataTable
            Get
                ' RejectChanges on the set also rolls this table back, removing Added rows and
                ' restoring the original values of Modified and Deleted rows.
                Return Me.tablesp_GenRCSODCashAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenRCBankDetail() As sp_GenRCBankDetailDataTable
            Get
                ' HasChanges on the set also reports pending edits held in this table.
                Return Me.tablesp_GenRCBankDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetTBBankAmountForAutoCapBetweenFund() As sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Get
                ' GetChanges on the set builds a separate copy that holds only changed rows. That
                ' copy's tables are different objects from the one returned here.
                Return Me.tablesp_GetTBBankAmountForAutoCapBetweenFund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshFundView() As FoCshFundViewDataTable
            Get
                ' EnforceConstraints on the set also governs this table. While it is False, rows
                ' here can break keys. Setting it back to True throws ConstraintException if such
                ' a break remains.
                Return Me.tableFoCshFundView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property GetCshMstFundView() As GetCshMstFundViewDataTable
            Get
                ' WriteXml on the set writes each row of this table as an element named after the
                ' table's TableName.
                Return Me.tableGetCshMstFundView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshPositionTrn() As FoCshPositionTrnDataTable
            Get
                ' The getter takes no lock. It is only as safe for concurrent use as the reference
                ' read it performs.
                Return Me.tableFoCshPositionTrn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshPositionTrnHst() As FoCshPositionTrnHstDataTable
            Get
                ' The field behind this getter has no setter, so code outside this class cannot
                ' swap in a different table instance through the property.
                Return Me.tableFoCshPositionTrnHst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _FoCshBankDetail_BloombergAIM_CNCR() As _FoCshBankDetail_BloombergAIM_CNCRDataTable
            Get
                ' As with _FoCshBankDetail, this getter returns its own field, and no member shown
                ' relates the rows of the two tables.
                Return Me.table_FoCshBankDetail_BloombergAIM_CNCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetGLBankBalance() As sp_GetGLBankBalanceDataTable
            Get
                ' Rows read into this table go through the set's Locale and CaseSensitive settings
                ' when compared or sorted.
                Return Me.tablesp_GetGLBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummarywithGLBankBalance() As sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Get
                ' With Browsable(false), this table does not appear in a property grid even though
                ' the property is Public.
                Return Me.tablesp_GenCashProjectionSummarywithGLBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property rptCshPlacementSlipToTrustee() As rptCshPlacementSlipToTrusteeDataTable
            Get
                ' Like every table property here, this returns whatever object the field holds at
                ' the time of the call, including Nothing if it has not been set.
                Return Me.tablerptCshPlacementSlipToTrustee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CashPoolFund() As CashPoolFundDataTable
            Get
                ' Content visibility means a designer would persist the table's contents through
                ' this property and not try to assign a new table to it, which ReadOnly would not
                ' allow anyway.
                Return Me.tableCashPoolFund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashPoolFundComponent() As sp_GenCashPoolFundComponentDataTable
            Get
                ' Clearing or filling this table raises no SchemaChanged call, because that
                ' handler listens only to the Tables and Relations collections, not to rows.
                Return Me.tablesp_GenCashPoolFundComponent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshBufferSettingCalsavo() As FoCshBufferSettingCalsavoDataTable
            Get
                ' The returned table takes part in the set's constraints and relations, so adding
                ' rows here is checked against them while EnforceConstraints is True.
                Return Me.tableFoCshBufferSettingCalsavo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummaryTotalSumSameDate() As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Get
                ' This getter returns the same field on every call. The table is shared by every
                ' reader of this set, not built per call.
                Return Me.tablesp_GenCashProjectionSummaryTotalSumSameDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetPlacementandProposeDeal() As sp_GetPlacementandProposeDealDataTable
            Get
                ' Rows here are serialized with the set under its current SchemaSerializationMode.
                ' With ExcludeSchema, the receiving side must build this table's columns itself.
                Return Me.tablesp_GetPlacementandProposeDeal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_FENNODEXCashFlowRPFPCBCC() As sp_FENNODEXCashFlowRPFPCBCCDataTable
            Get
                ' This is read-only like the others. Only code inside the class can change which
                ' table the field refers to.
                Return Me.tablesp_FENNODEXCashFlowRPFPCBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpCYDATRAWithdrawalProcess() As TmpCYDATRAWithdrawalProcessDataTable
            Get
                ' Because it has a typed table class, this table is wrapped on deserialization
                ' only when its exact name appears in the received schema.
                Return Me.tableTmpCYDATRAWithdrawalProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BreachDT() As BreachDTDataTable
            Get
                ' This is the last table property. Its field is the last one declared and the last
                ' name checked in the deserializing constructor.
                Return Me.tableBreachDT
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is Browsable and Visible, so designers show the
        ''' mode and persist its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.BrowsableAttribute(true),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                ' A deserialized instance reports IncludeSchema here whatever mode the payload
                ' used. The deserializing constructor reads the payload's mode but never stores it
                ' in this field.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any value is stored without a check. ExcludeSchema leaves the schema out of the
                ' serialized form, so the receiving side must be able to build the same schema
                ' itself.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden keeps designers from persisting the collection, since the typed properties above
        ''' already expose each known table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                ' Shadows hides the base property only for callers typed as DsProCshFo. A caller
                ' holding a plain DataSet reference gets the same collection through the base
                ' member.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Relations has no typed counterpart among the properties shown. Callers reach any
        ''' relation through this collection by name or index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                ' This returns the base collection unchanged. The Hidden visibility keeps
                ' designers from serializing it.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Being Overrides, this is reached through the base DataSet and not called anywhere in the
        ''' members shown. It builds the schema without the BeginInit-to-EndInit handler wiring that
        ''' New() adds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' This builds the same fixed schema as the public constructor, but attaches no
            ' SchemaChanged handlers.
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit here too, so the tables are built the
            ' same way as in New().
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The return type stays DataSet to match the base signature, so callers must cast the
        ''' result back to DsProCshFo to reach the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' The cast succeeds because the base Clone creates an instance of the runtime type.
            ' When this object is a subclass, the result is that subclass, which still casts to
            ' DsProCshFo.
            Dim cln As DsProCshFo = CType(MyBase.Clone,DsProCshFo)
            ' DataSet.Clone copies the structure but no rows, so the clone starts empty.
            cln.InitVars
            ' The mode is copied by hand. The clone is a new instance whose field starts at its
            ' IncludeSchema initializer, not at this instance's setting.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The returned set has the same tables and relations as this one, but no rows. A
            ' caller that needs rows as well must copy them separately, for example with Copy or
            ' Merge.
            Return cln
        End Function
        
        ''' <summary>
        ''' Designers call a ShouldSerialize method to decide whether to persist a property. This
        ''' override answers for the Tables property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps designer and code serializers from writing out the Tables
            ' collection, because this class builds its tables itself.
            Return false
        End Function
        
        ''' <summary>
        ''' With both overrides returning False, a designer-persisted instance holds no table or
        ''' relation definitions of its own. Re-creating it runs the constructor, which supplies
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' The same applies to Relations: they are created by this class, not written out by a
            ' designer.
            Return false
        End Function
        
    End Class
    
End Namespace
