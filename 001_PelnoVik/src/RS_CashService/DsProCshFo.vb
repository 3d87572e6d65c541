' Builds and maintains a typed DataSet of 27 named tables, keeping one strongly typed field per
' table in step with the untyped base Tables collection. InitClass creates every table and
' registers it under its name. InitVars later re-reads those fields from the collection by name,
' so any path that replaces or removes tables has to finish with InitVars. ReadXmlSerializable
' restores the set from XML: it either rebuilds typed tables from a stream that carries a schema
' or reads straight into the existing tables. GetSchemaSerializable round-trips the current schema
' through memory for XML serialization, and SchemaChanged re-binds the fields whenever a table is
' removed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
Partial Public Class DsProCshFo
    Inherits DataSet
    
    ''' <summary>
    ''' Restores the data set from XML during XML serialization. When the stream carries its own
    ''' schema, the current content is discarded and rebuilt: the XML is parsed into a throwaway
    ''' untyped DataSet, each recognised table is wrapped in its typed class and added here,
    ''' dataset-level settings are copied, and the rows are merged in. Otherwise the XML is read
    ''' directly into the tables already present. Both paths end with InitVars, so the typed fields
    ''' point at whatever tables now live in the collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the reader, not this object's own
        ' SchemaSerializationMode property, so the branch depends on how the incoming stream was
        ' written.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the Tables collection and drops relations and constraints, so only
            ' tables present in the incoming XML come back. For example, XML holding just
            ' FoCshPositionTrn and BreachDT leaves the other 25 typed fields Nothing once InitVars
            ' runs.
            Me.Reset
            ' This untyped set only serves as a source for the typed wrappers and the merge below;
            ' it is not kept.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reading into the temporary set first lets the embedded schema build the table shapes
            ' without touching any table owned by this object.
            ds.ReadXml(reader)
            ' Each table is looked up by its exact name. A missing name yields Nothing and that
            ' table is simply skipped, so XML containing only some of the tables is accepted
            ' without error.
            If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                ' Adding the typed table here, ahead of the Merge below, is what the later CType
                ' in InitVars relies on, because a plain DataTable created for this name by
                ' Merge's MissingSchemaAction.Add could not be cast to the typed class.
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
            ' The leading underscore is part of the table name and has to appear exactly this way
            ' in the XML for the table to be recognised.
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
            ' BreachDT is the last of the 27 names checked. A table added to the set needs a
            ' matching block here, as well as in InitVars and InitClass; without one, this path
            ' brings it back only as a plain DataTable.
            If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
            End If
            ' Dataset-level name, prefix, namespace and culture are taken from the stream before
            ' merging, so the rebuilt set reflects what was written rather than the values this
            ' object held before the read.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well, so if the writer had it False, constraint
            ' checking stays off here after the read.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False copies rows from the temporary set into the
            ' same-named tables here, letting incoming values win. MissingSchemaAction.Add adds
            ' any tables or columns present in the stream but absent here, such as an unrecognised
            ' table name, as plain untyped objects.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The typed fields still reference the tables InitClass created before Reset, which
            ' are no longer in the collection, so they must be re-read now.
            Me.InitVars
        Else
            ' Without an embedded schema the XML goes into the tables already present, keeping the
            ' existing typed instances. Unlike the branch above, nothing is reset first.
            Me.ReadXml(reader)
            ' Reading may have changed the collection, so the typed fields and each table's own
            ' fields are rebound afterwards.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema the serialization machinery asks for by writing this set's own schema
    ''' as text into memory and parsing it back into an object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8 and omit the encoding attribute from
        ' the XML declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' After writing, the position sits at the end of the stream. Rewinding to 0 is required,
        ' or XmlSchema.Read would start past the written schema and find nothing to read.
        stream.Position = 0
        ' With no validation handler, XmlSchema.Read raises schema errors as exceptions instead of
        ' reporting them through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand used by ReadXmlSerializable and SchemaChanged. It rebinds the typed table fields
    ''' and also lets each table that exists run its own InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    ''' <summary>
    ''' Re-reads each typed field from the base Tables collection by name. CType of a missing entry
    ''' gives Nothing, so a field can be Nothing after a Reset or a removal, and callers of the
    ''' fields must allow for that. An entry under the name that is a plain DataTable makes CType
    ''' throw InvalidCastException. When initTable is False, only these dataset fields are rebound
    ''' and each table's own InitVars is skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup string has to stay identical to the name used in InitClass and
        ' ReadXmlSerializable; a misspelling here leaves this field Nothing even though the table
        ' is in the set.
        Me.tablesp_GenCashProjection = CType(MyBase.Tables("sp_GenCashProjection"),sp_GenCashProjectionDataTable)
        If (initTable = True) Then
            ' This null check keeps the table-level InitVars from being called on Nothing when the
            ' table was absent from the collection.
            If (Not (Me.tablesp_GenCashProjection) Is Nothing) Then
                Me.tablesp_GenCashProjection.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummary = CType(MyBase.Tables("sp_GenCashProjectionSummary"),sp_GenCashProjectionSummaryDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenCashProjectionSummary) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummary.InitVars
            End If
        End If
        Me.tablesp_RptRCCashFlowDetails = CType(MyBase.Tables("sp_RptRCCashFlowDetails"),sp_RptRCCashFlowDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_RptRCCashFlowDetails) Is Nothing) Then
                Me.tablesp_RptRCCashFlowDetails.InitVars
            End If
        End If
        Me.tablesp_GetMaxPrintPageFlag = CType(MyBase.Tables("sp_GetMaxPrintPageFlag"),sp_GetMaxPrintPageFlagDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GetMaxPrintPageFlag) Is Nothing) Then
                Me.tablesp_GetMaxPrintPageFlag.InitVars
            End If
        End If
        Me.tablesp_RptCshHolding = CType(MyBase.Tables("sp_RptCshHolding"),sp_RptCshHoldingDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_RptCshHolding) Is Nothing) Then
                Me.tablesp_RptCshHolding.InitVars
            End If
        End If
        Me.tableFoCshProposeTrn = CType(MyBase.Tables("FoCshProposeTrn"),FoCshProposeTrnDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoCshProposeTrn) Is Nothing) Then
                Me.tableFoCshProposeTrn.InitVars
            End If
        End If
        ' Same pattern for the underscore-prefixed table; its field name keeps the underscore to
        ' match the table name.
        Me.table_FoCshBankDetail = CType(MyBase.Tables("_FoCshBankDetail"),_FoCshBankDetailDataTable)
        If (initTable = True) Then
            If (Not (Me.table_FoCshBankDetail) Is Nothing) Then
                Me.table_FoCshBankDetail.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTodaySettFlag = CType(MyBase.Tables("sp_GenCashProjectionSummaryTodaySettFlag"),sp_GenCashProjectionSummaryTodaySettFlagDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTodaySettFlag) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTodaySettFlag.InitVars
            End If
        End If
        Me.tablesp_GenRCSODCashAvailable = CType(MyBase.Tables("sp_GenRCSODCashAvailable"),sp_GenRCSODCashAvailableDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenRCSODCashAvailable) Is Nothing) Then
                Me.tablesp_GenRCSODCashAvailable.InitVars
            End If
        End If
        Me.tablesp_GenRCBankDetail = CType(MyBase.Tables("sp_GenRCBankDetail"),sp_GenRCBankDetailDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenRCBankDetail) Is Nothing) Then
                Me.tablesp_GenRCBankDetail.InitVars
            End If
        End If
        Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = CType(MyBase.Tables("sp_GetTBBankAmountForAutoCapBetweenFund"),sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GetTBBankAmountForAutoCapBetweenFund) Is Nothing) Then
                Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.InitVars
            End If
        End If
        Me.tableFoCshFundView = CType(MyBase.Tables("FoCshFundView"),FoCshFundViewDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoCshFundView) Is Nothing) Then
                Me.tableFoCshFundView.InitVars
            End If
        End If
        Me.tableGetCshMstFundView = CType(MyBase.Tables("GetCshMstFundView"),GetCshMstFundViewDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGetCshMstFundView) Is Nothing) Then
                Me.tableGetCshMstFundView.InitVars
            End If
        End If
        Me.tableFoCshPositionTrn = CType(MyBase.Tables("FoCshPositionTrn"),FoCshPositionTrnDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoCshPositionTrn) Is Nothing) Then
                Me.tableFoCshPositionTrn.InitVars
            End If
        End If
        Me.tableFoCshPositionTrnHst = CType(MyBase.Tables("FoCshPositionTrnHst"),FoCshPositionTrnHstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoCshPositionTrnHst) Is Nothing) Then
                Me.tableFoCshPositionTrnHst.InitVars
            End If
        End If
        Me.table_FoCshBankDetail_BloombergAIM_CNCR = CType(MyBase.Tables("_FoCshBankDetail_BloombergAIM_CNCR"),_FoCshBankDetail_BloombergAIM_CNCRDataTable)
        If (initTable = True) Then
            If (Not (Me.table_FoCshBankDetail_BloombergAIM_CNCR) Is Nothing) Then
                Me.table_FoCshBankDetail_BloombergAIM_CNCR.InitVars
            End If
        End If
        Me.tablesp_GetGLBankBalance = CType(MyBase.Tables("sp_GetGLBankBalance"),sp_GetGLBankBalanceDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GetGLBankBalance) Is Nothing) Then
                Me.tablesp_GetGLBankBalance.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummarywithGLBankBalance = CType(MyBase.Tables("sp_GenCashProjectionSummarywithGLBankBalance"),sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenCashProjectionSummarywithGLBankBalance) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummarywithGLBankBalance.InitVars
            End If
        End If
        Me.tablerptCshPlacementSlipToTrustee = CType(MyBase.Tables("rptCshPlacementSlipToTrustee"),rptCshPlacementSlipToTrusteeDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerptCshPlacementSlipToTrustee) Is Nothing) Then
                Me.tablerptCshPlacementSlipToTrustee.InitVars
            End If
        End If
        Me.tableCashPoolFund = CType(MyBase.Tables("CashPoolFund"),CashPoolFundDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCashPoolFund) Is Nothing) Then
                Me.tableCashPoolFund.InitVars
            End If
        End If
        Me.tablesp_GenCashPoolFundComponent = CType(MyBase.Tables("sp_GenCashPoolFundComponent"),sp_GenCashPoolFundComponentDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenCashPoolFundComponent) Is Nothing) Then
                Me.tablesp_GenCashPoolFundComponent.InitVars
            End If
        End If
        Me.tableFoCshBufferSettingCalsavo = CType(MyBase.Tables("FoCshBufferSettingCalsavo"),FoCshBufferSettingCalsavoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoCshBufferSettingCalsavo) Is Nothing) Then
                Me.tableFoCshBufferSettingCalsavo.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(MyBase.Tables("sp_GenCashProjectionSummaryTotalSumSameDate"),sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTotalSumSameDate) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.InitVars
            End If
        End If
        Me.tablesp_GetPlacementandProposeDeal = CType(MyBase.Tables("sp_GetPlacementandProposeDeal"),sp_GetPlacementandProposeDealDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_GetPlacementandProposeDeal) Is Nothing) Then
                Me.tablesp_GetPlacementandProposeDeal.InitVars
            End If
        End If
        Me.tablesp_FENNODEXCashFlowRPFPCBCC = CType(MyBase.Tables("sp_FENNODEXCashFlowRPFPCBCC"),sp_FENNODEXCashFlowRPFPCBCCDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_FENNODEXCashFlowRPFPCBCC) Is Nothing) Then
                Me.tablesp_FENNODEXCashFlowRPFPCBCC.InitVars
            End If
        End If
        Me.tableTmpCYDATRAWithdrawalProcess = CType(MyBase.Tables("TmpCYDATRAWithdrawalProcess"),TmpCYDATRAWithdrawalProcessDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTmpCYDATRAWithdrawalProcess) Is Nothing) Then
                Me.tableTmpCYDATRAWithdrawalProcess.InitVars
            End If
        End If
        ' Last of the 27 rebinds. A new table needs an identical assign-then-init block here, or
        ' its field would keep pointing at a table that a read or removal has replaced.
        Me.tableBreachDT = CType(MyBase.Tables("BreachDT"),BreachDTDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBreachDT) Is Nothing) Then
                Me.tableBreachDT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level defaults and creates the 27 typed tables, storing each in its field
    ''' and adding it to the base collection, so that field and collection entry start out as the
    ''' same object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProCshFo"
        Me.Prefix = ""
        ' The namespace is written into the XML and schema output; a read through the schema
        ' branch of ReadXmlSerializable replaces it with the stream's value.
        Me.Namespace = "http://tempuri.org/DsProCshFo.xsd"
        ' With constraints enabled, unique and foreign-key rules defined on the tables are checked
        ' as rows change. A read through ReadXmlSerializable can switch this off by copying the
        ' stream's setting.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the full schema, which is the case the first
        ' branch of ReadXmlSerializable handles.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables enter the collection in this order, so their index positions follow it.
        ' ReadXmlSerializable and InitVars list the tables in the same order, which makes a table
        ' missing from one list easy to spot.
        Me.tablesp_GenCashProjection = New sp_GenCashProjectionDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashProjection)
        Me.tablesp_GenCashProjectionSummary = New sp_GenCashProjectionSummaryDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummary)
        Me.tablesp_RptRCCashFlowDetails = New sp_RptRCCashFlowDetailsDataTable()
        MyBase.Tables.Add(Me.tablesp_RptRCCashFlowDetails)
        Me.tablesp_GetMaxPrintPageFlag = New sp_GetMaxPrintPageFlagDataTable()
        MyBase.Tables.Add(Me.tablesp_GetMaxPrintPageFlag)
        Me.tablesp_RptCshHolding = New sp_RptCshHoldingDataTable()
        MyBase.Tables.Add(Me.tablesp_RptCshHolding)
        Me.tableFoCshProposeTrn = New FoCshProposeTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCshProposeTrn)
        Me.table_FoCshBankDetail = New _FoCshBankDetailDataTable()
        MyBase.Tables.Add(Me.table_FoCshBankDetail)
        Me.tablesp_GenCashProjectionSummaryTodaySettFlag = New sp_GenCashProjectionSummaryTodaySettFlagDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummaryTodaySettFlag)
        Me.tablesp_GenRCSODCashAvailable = New sp_GenRCSODCashAvailableDataTable()
        MyBase.Tables.Add(Me.tablesp_GenRCSODCashAvailable)
        Me.tablesp_GenRCBankDetail = New sp_GenRCBankDetailDataTable()
        MyBase.Tables.Add(Me.tablesp_GenRCBankDetail)
        Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = New sp_GetTBBankAmountForAutoCapBetweenFundDataTable()
        MyBase.Tables.Add(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund)
        Me.tableFoCshFundView = New FoCshFundViewDataTable()
        MyBase.Tables.Add(Me.tableFoCshFundView)
        Me.tableGetCshMstFundView = New GetCshMstFundViewDataTable()
        MyBase.Tables.Add(Me.tableGetCshMstFundView)
        Me.tableFoCshPositionTrn = New FoCshPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCshPositionTrn)
        Me.tableFoCshPositionTrnHst = New FoCshPositionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoCshPositionTrnHst)
        Me.table_FoCshBankDetail_BloombergAIM_CNCR = New _FoCshBankDetail_BloombergAIM_CNCRDataTable()
        MyBase.Tables.Add(Me.table_FoCshBankDetail_BloombergAIM_CNCR)
        Me.tablesp_GetGLBankBalance = New sp_GetGLBankBalanceDataTable()
        MyBase.Tables.Add(Me.tablesp_GetGLBankBalance)
        Me.tablesp_GenCashProjectionSummarywithGLBankBalance = New sp_GenCashProjectionSummarywithGLBankBalanceDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummarywithGLBankBalance)
        Me.tablerptCshPlacementSlipToTrustee = New rptCshPlacementSlipToTrusteeDataTable()
        MyBase.Tables.Add(Me.tablerptCshPlacementSlipToTrustee)
        Me.tableCashPoolFund = New CashPoolFundDataTable()
        MyBase.Tables.Add(Me.tableCashPoolFund)
        Me.tablesp_GenCashPoolFundComponent = New sp_GenCashPoolFundComponentDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashPoolFundComponent)
        Me.tableFoCshBufferSettingCalsavo = New FoCshBufferSettingCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFoCshBufferSettingCalsavo)
        Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = New sp_GenCashProjectionSummaryTotalSumSameDateDataTable()
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate)
        Me.tablesp_GetPlacementandProposeDeal = New sp_GetPlacementandProposeDealDataTable()
        MyBase.Tables.Add(Me.tablesp_GetPlacementandProposeDeal)
        Me.tablesp_FENNODEXCashFlowRPFPCBCC = New sp_FENNODEXCashFlowRPFPCBCCDataTable()
        MyBase.Tables.Add(Me.tablesp_FENNODEXCashFlowRPFPCBCC)
        Me.tableTmpCYDATRAWithdrawalProcess = New TmpCYDATRAWithdrawalProcessDataTable()
        MyBase.Tables.Add(Me.tableTmpCYDATRAWithdrawalProcess)
        ' BreachDT is added last and so takes the highest index in a freshly built set.
        Me.tableBreachDT = New BreachDTDataTable()
        MyBase.Tables.Add(Me.tableBreachDT)
    End Sub
    
    ''' <summary>
    ''' A function named ShouldSerialize followed by a property name is the convention that
    ''' component designers and PropertyDescriptor.ShouldSerializeValue consult before persisting
    ''' that property. Returning False keeps the matching table property out of designer-generated
    ''' code. The other ShouldSerialize functions below do the same for their tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjection() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummary() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptRCCashFlowDetails() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetMaxPrintPageFlag() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptCshHolding() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshProposeTrn() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTodaySettFlag() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCSODCashAvailable() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCBankDetail() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetTBBankAmountForAutoCapBetweenFund() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshFundView() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGetCshMstFundView() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrn() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrnHst() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail_BloombergAIM_CNCR() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetGLBankBalance() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummarywithGLBankBalance() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerptCshPlacementSlipToTrustee() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCashPoolFund() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashPoolFundComponent() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshBufferSettingCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTotalSumSameDate() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetPlacementandProposeDeal() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_FENNODEXCashFlowRPFPCBCC() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpCYDATRAWithdrawalProcess() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' These functions are found by name, so each must stay exactly ShouldSerialize plus its
    ''' property name; renaming the property alone leaves this function unused and the designer
    ''' falls back to its default check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBreachDT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Receives collection-change notifications and decides whether the typed fields need
    ''' rebinding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers a rebind, which sets the removed table's field to Nothing instead
        ' of leaving it pointing at a table no longer in the set. Add and Refresh change no
        ' fields, so a table added later under a known name is not picked up until InitVars runs
        ' some other way.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
