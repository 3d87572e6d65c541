' Defines a strongly typed ADO.NET DataSet that keeps one private typed-table field for each known
' table and hands each one out through a read-only property. A new instance builds its schema in
' code by running InitClass between BeginInit and EndInit. A deserialized instance rebuilds its
' schema in one of three ways: from binary data, from an embedded XML schema whose tables are
' wrapped in their typed classes, or by reading the XML schema straight in. The XML paths then
' load the row data. Both constructors attach SchemaChanged to the table and relation collections
' only as their last step, and Clone and SchemaSerializationMode carry the schema-serialization
' setting across copies.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProCshFo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each public property further down returns one of these fields directly, with no lookup
        ''' in Tables. A field therefore has to point at the table instance actually held in Tables,
        ''' or the property would hand out a table that is not part of this set. The constructors
        ''' and Clone call InitClass or InitVars for that reason.
        ''' </summary>
        Private tablesp_GenCashProjection As sp_GenCashProjectionDataTable
        
        Private tablesp_GenCashProjectionSummary As sp_GenCashProjectionSummaryDataTable
        
        Private tablesp_RptRCCashFlowDetails As sp_RptRCCashFlowDetailsDataTable
        
        Private tablesp_GetMaxPrintPageFlag As sp_GetMaxPrintPageFlagDataTable
        
        Private tablesp_RptCshHolding As sp_RptCshHoldingDataTable
        
        Private tableFoCshProposeTrn As FoCshProposeTrnDataTable
        
        Private table_FoCshBankDetail As _FoCshBankDetailDataTable
        
        Private tablesp_GenCashProjectionSummaryTodaySettFlag As sp_GenCashProjectionSummaryTodaySettFlagDataTable
        
        Private tablesp_GenRCSODCashAvailable As sp_GenRCSODCashAvailableDataTable
        
        Private tablesp_GenRCBankDetail As sp_GenRCBankDetailDataTable
        
        Private tablesp_GetTBBankAmountForAutoCapBetweenFund As sp_GetTBBankAmountForAutoCapBetweenFundDataTable
        
        Private tableFoCshFundView As FoCshFundViewDataTable
        
        Private tableGetCshMstFundView As GetCshMstFundViewDataTable
        
        Private tableFoCshPositionTrn As FoCshPositionTrnDataTable
        
        Private tableFoCshPositionTrnHst As FoCshPositionTrnHstDataTable
        
        Private table_FoCshBankDetail_BloombergAIM_CNCR As _FoCshBankDetail_BloombergAIM_CNCRDataTable
        
        Private tablesp_GetGLBankBalance As sp_GetGLBankBalanceDataTable
        
        Private tablesp_GenCashProjectionSummarywithGLBankBalance As sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        
        Private tablerptCshPlacementSlipToTrustee As rptCshPlacementSlipToTrusteeDataTable
        
        Private tableCashPoolFund As CashPoolFundDataTable
        
        Private tableTmpCYDATRAWithdrawalProcess As TmpCYDATRAWithdrawalProcessDataTable
        
        Private tablesp_GenCashPoolFundComponent As sp_GenCashPoolFundComponentDataTable
        
        Private tableFoCshBufferSettingCalsavo As FoCshBufferSettingCalsavoDataTable
        
        Private tablesp_GenCashProjectionSummaryTotalSumSameDate As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        
        Private tablesp_GetPlacementandProposeDeal As sp_GetPlacementandProposeDealDataTable
        
        Private tableBreachDT As BreachDTDataTable
        
        ''' <summary>
        ''' Starts at IncludeSchema, so the XML schema travels with serialized data unless a caller
        ''' changes it. The deserializing constructor takes its ExcludeSchema branch only when the
        ''' incoming data reports that mode.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the schema entirely in code. BeginInit puts the DataSet into initialisation mode,
        ''' so the tables, relations and constraints that InitClass registers are completed together
        ''' when EndInit runs rather than one at a time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' The handler is created and attached only after InitClass has run, so the tables and
            ' relations that InitClass itself adds never raise SchemaChanged. The same delegate
            ' instance serves both collections.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Entry point for runtime deserialization. The schema is rebuilt in one of three ways: the
        ''' binary branch; the XML branch with an embedded schema, where tables are wrapped in their
        ''' typed classes; or the XML branch where the schema string is read straight into this
        ''' instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passing False as the third argument tells the base constructor not to construct the
            ' schema from info, leaving that work to the branches below.
            MyBase.New(info, context, false)
            ' Binary remoting format. Nothing in this branch adds tables or reads the XmlSchema
            ' entry, so the tables present afterwards are the ones the base constructor produced.
            ' The only setup calls here are InitVars(false) and the handler attachment.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here means the binary path never reaches the schema string, the
                ' property copying or GetSerializationData further down.
                Return
            End If
            ' In the XML format the schema arrives as a string under the key XmlSchema. It is read
            ' before the mode check because both branches below use it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' IncludeSchema case. The schema is parsed into a separate plain DataSet first, not
            ' into this one. That way each table it describes can be wrapped in its matching typed
            ' class before anything is added here.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' Each table name is tested on its own, so a schema that describes only some of
                ' the known tables is accepted. For example, a schema holding just FoCshFundView
                ' and BreachDT leads to exactly two typed tables being added, and the other
                ' twenty-four checks add nothing. Names are written as the properties spell them,
                ' including the leading underscore on the two bank detail tables.
                If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionDataTable(ds.Tables("sp_GenCashProjection")))
                End If
                If (Not (ds.Tables("sp_GenCashProjectionSummary")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_GenCashProjectionSummaryDataTable(ds.Tables("sp_GenCashProjectionSummary")))
                End If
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
                If (Not (ds.Tables("TmpCYDATRAWithdrawalProcess")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpCYDATRAWithdrawalProcessDataTable(ds.Tables("TmpCYDATRAWithdrawalProcess")))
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
                If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                    MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
                End If
                ' Data-set-level settings are copied from the parsed schema before Merge. This way
                ' the instance already carries the sender's name, prefix, namespace, locale and
                ' case sensitivity when Merge compares table and column names.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is copied as well, so if the sender had it switched off, the
                ' rows loaded later are not checked against constraints here either.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge is called with preserveChanges False and MissingSchemaAction.Add. It
                ' brings in whatever the parsed schema holds beyond the typed tables already
                ' added, such as relations, constraints, or a table under a name not tested above.
                ' Tables already present are matched by name instead of being created again, which
                ' is why the typed tables had to be added first.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' InitVars runs after Merge, so it sees the final set of tables, including any
                ' that the merge added.
                Me.InitVars
            Else
                ' ExcludeSchema case. The stored schema string is applied directly to this
                ' instance with ReadXmlSchema. It skips the typed wrapping, the property copying
                ' and the merge done in the other branch.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Both XML branches end here. GetSerializationData reads the serialized rows into the
            ' tables set up above, so it must come after the schema work, never before it.
            Me.GetSerializationData(info, context)
            ' As in the public constructor, the handler is attached last, so the table additions
            ' and the merge above never raise SchemaChanged. Me.Relations and MyBase.Relations are
            ' the same collection, because the shadowing Relations property just returns the base
            ' one.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Browsable(false) keeps the table out of property grids. Content visibility tells
        ''' designer serialization to write the table's contents rather than assign the property,
        ''' which has no setter. Every typed-table property below carries the same pair of
        ''' attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjection() As sp_GenCashProjectionDataTable
            Get
                ' Returns the cached field directly, with no lookup in Tables and no null check.
                ' The result is Nothing whenever the field has not been assigned.
                Return Me.tablesp_GenCashProjection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummary() As sp_GenCashProjectionSummaryDataTable
            Get
                Return Me.tablesp_GenCashProjectionSummary
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RptRCCashFlowDetails() As sp_RptRCCashFlowDetailsDataTable
            Get
                Return Me.tablesp_RptRCCashFlowDetails
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetMaxPrintPageFlag() As sp_GetMaxPrintPageFlagDataTable
            Get
                Return Me.tablesp_GetMaxPrintPageFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RptCshHolding() As sp_RptCshHoldingDataTable
            Get
                Return Me.tablesp_RptCshHolding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshProposeTrn() As FoCshProposeTrnDataTable
            Get
                Return Me.tableFoCshProposeTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _FoCshBankDetail() As _FoCshBankDetailDataTable
            Get
                ' The property keeps the leading underscore of the table name, matching the string
                ' _FoCshBankDetail that the deserializing constructor tests when it unpacks an XML
                ' schema.
                Return Me.table_FoCshBankDetail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummaryTodaySettFlag() As sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Get
                Return Me.tablesp_GenCashProjectionSummaryTodaySettFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenRCSODCashAvailable() As sp_GenRCSODCashAvailableDataTable
            Get
                Return Me.tablesp_GenRCSODCashAvailable
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenRCBankDetail() As sp_GenRCBankDetailDataTable
            Get
                Return Me.tablesp_GenRCBankDetail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetTBBankAmountForAutoCapBetweenFund() As sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Get
                Return Me.tablesp_GetTBBankAmountForAutoCapBetweenFund
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshFundView() As FoCshFundViewDataTable
            Get
                Return Me.tableFoCshFundView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property GetCshMstFundView() As GetCshMstFundViewDataTable
            Get
                Return Me.tableGetCshMstFundView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshPositionTrn() As FoCshPositionTrnDataTable
            Get
                Return Me.tableFoCshPositionTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshPositionTrnHst() As FoCshPositionTrnHstDataTable
            Get
                Return Me.tableFoCshPositionTrnHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _FoCshBankDetail_BloombergAIM_CNCR() As _FoCshBankDetail_BloombergAIM_CNCRDataTable
            Get
                ' Like _FoCshBankDetail, this name starts with an underscore, and the
                ' deserializing constructor looks the table up under exactly this spelling.
                Return Me.table_FoCshBankDetail_BloombergAIM_CNCR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetGLBankBalance() As sp_GetGLBankBalanceDataTable
            Get
                Return Me.tablesp_GetGLBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummarywithGLBankBalance() As sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Get
                Return Me.tablesp_GenCashProjectionSummarywithGLBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property rptCshPlacementSlipToTrustee() As rptCshPlacementSlipToTrusteeDataTable
            Get
                Return Me.tablerptCshPlacementSlipToTrustee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CashPoolFund() As CashPoolFundDataTable
            Get
                Return Me.tableCashPoolFund
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpCYDATRAWithdrawalProcess() As TmpCYDATRAWithdrawalProcessDataTable
            Get
                Return Me.tableTmpCYDATRAWithdrawalProcess
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashPoolFundComponent() As sp_GenCashPoolFundComponentDataTable
            Get
                Return Me.tablesp_GenCashPoolFundComponent
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCshBufferSettingCalsavo() As FoCshBufferSettingCalsavoDataTable
            Get
                Return Me.tableFoCshBufferSettingCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenCashProjectionSummaryTotalSumSameDate() As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Get
                Return Me.tablesp_GenCashProjectionSummaryTotalSumSameDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetPlacementandProposeDeal() As sp_GetPlacementandProposeDealDataTable
            Get
                Return Me.tablesp_GetPlacementandProposeDeal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BreachDT() As BreachDTDataTable
            Get
                ' Last of the typed tables. A table added to this set needs a field, a property
                ' like this one, and its own name check in the deserializing constructor. Without
                ' that check, an embedded XML schema would bring the table in through Merge as a
                ' plain DataTable instead of its typed class.
                Return Me.tableBreachDT
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property so the value lives in the local field. Unlike the table
        ''' properties, the Browsable and Visible attributes show it in the designer and let
        ''' designer serialization write it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any enum value is stored without checks. Clone copies this value onto each copy,
                ' and the base DataSet reads SchemaSerializationMode when it serializes. That is
                ' how the deserializing constructor later finds IncludeSchema or ExcludeSchema.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows rather than Overrides, and returns the same base collection. The only change is
        ''' the Hidden designer-serialization attribute, so designers do not write the collection
        ''' out, while code still sees every table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same arrangement for relations. The deserializing constructor's Me.Relations reaches the
        ''' base collection through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Base DataSet hook that has the typed class set up its own schema. It repeats the
        ''' BeginInit, InitClass, EndInit sequence of the public constructor but does not attach
        ''' SchemaChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' MyBase.Clone creates an instance of the runtime type and copies the schema, not the
            ' rows. Because the instance is of the runtime type, the cast to DsProCshFo holds.
            Dim cln As DsProCshFo = CType(MyBase.Clone,DsProCshFo)
            ' InitVars runs on the copy, so its typed fields refer to the copy's own tables rather
            ' than to tables of this instance.
            cln.InitVars
            ' The copy's own field initializer starts at IncludeSchema. Without this line, a set
            ' switched to ExcludeSchema would produce a copy that serializes with the schema
            ' again.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False tells designer serialization not to write the Tables collection. The
            ' typed class creates its tables itself in InitClass.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Same for Relations: designer serialization leaves the relation collection out, and
            ' it is set up inside the class instead.
            Return false
        End Function
        
    End Class
    
End Namespace
