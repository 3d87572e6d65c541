' Holds a typed DataSet of 27 named tables and keeps one typed field per table in step with the
' untyped Tables collection. InitClass builds the empty shape: it sets the dataset's name,
' namespace and constraint mode, then creates and adds one table of each typed class. When the
' dataset is read back from XML, ReadXmlSerializable either rebuilds the tables from an embedded
' schema or loads rows into the tables already present. Both paths end in InitVars, which looks
' every table up by name again and refreshes the cached fields. GetSchemaSerializable supplies the
' schema for XML serialisation, and SchemaChanged reruns InitVars after a removal so no field
' keeps pointing at a table the dataset no longer holds.
Namespace RS_RadarDerivative
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Rebuilds the dataset from an XML reader during XML deserialisation.
    ''' DetermineSchemaSerializationMode inspects the incoming data to decide whether it carries its
    ''' own schema. The first branch recreates the tables from that schema, and the second keeps the
    ''' current tables and only loads rows. Either way InitVars runs last, so the typed table fields
    ''' match whatever Tables holds afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is taken from the incoming XML, not from this instance's own
        ' SchemaSerializationMode property, so the branch depends on how the data was written.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops all current tables, relations and constraints first. Without it, the
            ' Tables.Add calls below would collide with any same-named tables already present and
            ' throw a DuplicateNameException.
            Me.Reset
            ' The XML, schema and rows together, is first read into a plain DataSet, which creates
            ' ordinary DataTable objects. The typed tables are then built from those, matched by
            ' name.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' Each table is added only if the incoming schema defines it. XML that lacks a table
            ' leaves that table out, and InitVars later sets its field to Nothing. For example,
            ' XML holding only BreachDT yields a dataset with one table, and the other 26 fields
            ' end up as Nothing.
            If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                ' Adding a typed table under the same name before Merge is what makes the merged
                ' rows land in a typed table. Merge matches tables by name, and with
                ' MissingSchemaAction.Add it would otherwise create a plain DataTable, which the
                ' CType in InitVars could not cast to the typed class.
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
            ' The leading underscore is part of the table name. The same exact string is used
            ' here, in InitVars and in InitClass.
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
            ' BreachDT is the last of the 27 names checked. A table added to InitClass also needs
            ' a matching check here. Without one, that table still arrives through Merge on this
            ' path, but as a plain DataTable instead of its typed class.
            If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
            End If
            ' Dataset-level settings are copied from the incoming XML before Merge. As a result,
            ' the name, namespace and locale written out later match what was read, not the values
            ' InitClass assigns.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive are carried over as well, because they govern string
            ' comparison in the tables' sorting, filtering and key checks.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False lets incoming row values replace existing ones rather than
            ' keeping local edits. MissingSchemaAction.Add adds any columns or tables the typed
            ' definitions lack, instead of ignoring them or raising an error.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The Tables.Add calls above changed the collection after any earlier binding, so the
            ' cached fields are refreshed only now that every table and row is in place.
            Me.InitVars
        Else
            ' Without an embedded schema, the rows are read into whatever tables this instance
            ' already holds, using ReadXml's default read mode. The existing typed definitions
            ' therefore shape what gets loaded.
            Me.ReadXml(reader)
            ' The tables were not replaced on this path, but InitVars still runs so the fields
            ' agree with Tables whichever branch was taken.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns this dataset's current schema as an XmlSchema object for XML serialisation.
    ''' WriteXmlSchema produces XML text, not an XmlSchema instance, so the schema is written to an
    ''' in-memory stream and parsed back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 and omit the encoding
        ' attribute from the XML declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end. Rewinding to 0 lets the reader see the
        ' schema; without it, XmlSchema.Read would start at the end of the stream and find no
        ' document.
        stream.Position = 0
        ' Passing Nothing as the validation handler means any schema error is raised as an
        ' exception rather than reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Refreshes the dataset's table fields and each table's own cached members.
    ''' ReadXmlSerializable and SchemaChanged both use this form, which always passes True.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-points each typed table field at the table of the same name in Tables. A missing name
    ''' makes the lookup return Nothing, CType of Nothing stays Nothing, and the null check then
    ''' skips that table, so a dataset lacking some of the 27 tables is handled without error. A
    ''' table present under a known name but not of the typed class would make CType throw
    ''' InvalidCastException. With initTable False, only the dataset's fields are refreshed and the
    ''' tables' own InitVars are not run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Every block has the same steps: look the table up, cast it, then optionally let the
        ' table refresh its own members. The names here must stay in step with those InitClass
        ' adds and ReadXmlSerializable checks.
        Me.tablesp_GenCashProjection = CType(MyBase.Tables("sp_GenCashProjection"),sp_GenCashProjectionDataTable)
        If (initTable = true) Then
            ' The table's InitVars is called only after its field is assigned, because the null
            ' check reads the field just set.
            If (Not (Me.tablesp_GenCashProjection) Is Nothing) Then
                Me.tablesp_GenCashProjection.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummary = CType(MyBase.Tables("sp_GenCashProjectionSummary"),sp_GenCashProjectionSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummary) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummary.InitVars
            End If
        End If
        Me.tablesp_RptRCCashFlowDetails = CType(MyBase.Tables("sp_RptRCCashFlowDetails"),sp_RptRCCashFlowDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptRCCashFlowDetails) Is Nothing) Then
                Me.tablesp_RptRCCashFlowDetails.InitVars
            End If
        End If
        Me.tablesp_GetMaxPrintPageFlag = CType(MyBase.Tables("sp_GetMaxPrintPageFlag"),sp_GetMaxPrintPageFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMaxPrintPageFlag) Is Nothing) Then
                Me.tablesp_GetMaxPrintPageFlag.InitVars
            End If
        End If
        Me.tablesp_RptCshHolding = CType(MyBase.Tables("sp_RptCshHolding"),sp_RptCshHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptCshHolding) Is Nothing) Then
                Me.tablesp_RptCshHolding.InitVars
            End If
        End If
        Me.tableFoCshProposeTrn = CType(MyBase.Tables("FoCshProposeTrn"),FoCshProposeTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshProposeTrn) Is Nothing) Then
                Me.tableFoCshProposeTrn.InitVars
            End If
        End If
        Me.table_FoCshBankDetail = CType(MyBase.Tables("_FoCshBankDetail"),_FoCshBankDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.table_FoCshBankDetail) Is Nothing) Then
                Me.table_FoCshBankDetail.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTodaySettFlag = CType(MyBase.Tables("sp_GenCashProjectionSummaryTodaySettFlag"),sp_GenCashProjectionSummaryTodaySettFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTodaySettFlag) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTodaySettFlag.InitVars
            End If
        End If
        Me.tablesp_GenRCSODCashAvailable = CType(MyBase.Tables("sp_GenRCSODCashAvailable"),sp_GenRCSODCashAvailableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenRCSODCashAvailable) Is Nothing) Then
                Me.tablesp_GenRCSODCashAvailable.InitVars
            End If
        End If
        Me.tablesp_GenRCBankDetail = CType(MyBase.Tables("sp_GenRCBankDetail"),sp_GenRCBankDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenRCBankDetail) Is Nothing) Then
                Me.tablesp_GenRCBankDetail.InitVars
            End If
        End If
        Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = CType(MyBase.Tables("sp_GetTBBankAmountForAutoCapBetweenFund"),sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetTBBankAmountForAutoCapBetweenFund) Is Nothing) Then
                Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.InitVars
            End If
        End If
        Me.tableFoCshFundView = CType(MyBase.Tables("FoCshFundView"),FoCshFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshFundView) Is Nothing) Then
                Me.tableFoCshFundView.InitVars
            End If
        End If
        Me.tableGetCshMstFundView = CType(MyBase.Tables("GetCshMstFundView"),GetCshMstFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCshMstFundView) Is Nothing) Then
                Me.tableGetCshMstFundView.InitVars
            End If
        End If
        Me.tableFoCshPositionTrn = CType(MyBase.Tables("FoCshPositionTrn"),FoCshPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshPositionTrn) Is Nothing) Then
                Me.tableFoCshPositionTrn.InitVars
            End If
        End If
        Me.tableFoCshPositionTrnHst = CType(MyBase.Tables("FoCshPositionTrnHst"),FoCshPositionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshPositionTrnHst) Is Nothing) Then
                Me.tableFoCshPositionTrnHst.InitVars
            End If
        End If
        Me.table_FoCshBankDetail_BloombergAIM_CNCR = CType(MyBase.Tables("_FoCshBankDetail_BloombergAIM_CNCR"),_FoCshBankDetail_BloombergAIM_CNCRDataTable)
        If (initTable = true) Then
            If (Not (Me.table_FoCshBankDetail_BloombergAIM_CNCR) Is Nothing) Then
                Me.table_FoCshBankDetail_BloombergAIM_CNCR.InitVars
            End If
        End If
        Me.tablesp_GetGLBankBalance = CType(MyBase.Tables("sp_GetGLBankBalance"),sp_GetGLBankBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetGLBankBalance) Is Nothing) Then
                Me.tablesp_GetGLBankBalance.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummarywithGLBankBalance = CType(MyBase.Tables("sp_GenCashProjectionSummarywithGLBankBalance"),sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummarywithGLBankBalance) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummarywithGLBankBalance.InitVars
            End If
        End If
        Me.tablerptCshPlacementSlipToTrustee = CType(MyBase.Tables("rptCshPlacementSlipToTrustee"),rptCshPlacementSlipToTrusteeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCshPlacementSlipToTrustee) Is Nothing) Then
                Me.tablerptCshPlacementSlipToTrustee.InitVars
            End If
        End If
        Me.tableCashPoolFund = CType(MyBase.Tables("CashPoolFund"),CashPoolFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashPoolFund) Is Nothing) Then
                Me.tableCashPoolFund.InitVars
            End If
        End If
        Me.tablesp_GenCashPoolFundComponent = CType(MyBase.Tables("sp_GenCashPoolFundComponent"),sp_GenCashPoolFundComponentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashPoolFundComponent) Is Nothing) Then
                Me.tablesp_GenCashPoolFundComponent.InitVars
            End If
        End If
        Me.tableFoCshBufferSettingCalsavo = CType(MyBase.Tables("FoCshBufferSettingCalsavo"),FoCshBufferSettingCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshBufferSettingCalsavo) Is Nothing) Then
                Me.tableFoCshBufferSettingCalsavo.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(MyBase.Tables("sp_GenCashProjectionSummaryTotalSumSameDate"),sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTotalSumSameDate) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.InitVars
            End If
        End If
        Me.tablesp_GetPlacementandProposeDeal = CType(MyBase.Tables("sp_GetPlacementandProposeDeal"),sp_GetPlacementandProposeDealDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetPlacementandProposeDeal) Is Nothing) Then
                Me.tablesp_GetPlacementandProposeDeal.InitVars
            End If
        End If
        Me.tablesp_FENNODEXCashFlowRPFPCBCC = CType(MyBase.Tables("sp_FENNODEXCashFlowRPFPCBCC"),sp_FENNODEXCashFlowRPFPCBCCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_FENNODEXCashFlowRPFPCBCC) Is Nothing) Then
                Me.tablesp_FENNODEXCashFlowRPFPCBCC.InitVars
            End If
        End If
        Me.tableTmpCYDATRAWithdrawalProcess = CType(MyBase.Tables("TmpCYDATRAWithdrawalProcess"),TmpCYDATRAWithdrawalProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpCYDATRAWithdrawalProcess) Is Nothing) Then
                Me.tableTmpCYDATRAWithdrawalProcess.InitVars
            End If
        End If
        ' BreachDT closes the list. After this, each field either refers to a typed table in
        ' Tables or is Nothing.
        Me.tableBreachDT = CType(MyBase.Tables("BreachDT"),BreachDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBreachDT) Is Nothing) Then
                Me.tableBreachDT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up the empty dataset. Dataset-level properties are set first, then one new typed table
    ''' per name is stored in its field and added to Tables. The order of the Add calls fixes each
    ''' table's index in Tables and the order in which tables appear when the dataset is written
    ''' out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName and Namespace become the root element name and XML namespace when the
        ' dataset is written. Changing them changes the XML that readers of this dataset expect.
        Me.DataSetName = "DsProCshFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProCshFo.xsd"
        ' With EnforceConstraints True, any constraints the typed tables define are checked as
        ' rows change. ReadXmlSerializable replaces this value with the one read from XML.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the dataset embed its full schema when serialised. That is what
        ' sends ReadXmlSerializable down its first branch on the receiving side.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is both cached in its field and added to Tables, so a later InitVars finds
        ' these same instances by name and leaves the fields unchanged.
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
        Me.tableBreachDT = New BreachDTDataTable()
        ' No relations are created after the tables, so within this class the 27 tables stay
        ' independent of one another.
        MyBase.Tables.Add(Me.tableBreachDT)
    End Sub
    
    ''' <summary>
    ''' Returning False tells component-model serialisers not to persist the member named
    ''' sp_GenCashProjection on its own. Those serialisers find ShouldSerialize methods by naming
    ''' convention through reflection. The table's content is carried with the dataset's schema and
    ''' data instead. Each ShouldSerialize method below does the same for one table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptRCCashFlowDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetMaxPrintPageFlag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptCshHolding() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshProposeTrn() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The underscore after ShouldSerialize is the first character of the table's name, so the
    ''' naming convention still pairs this method with _FoCshBankDetail.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTodaySettFlag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCSODCashAvailable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCBankDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetTBBankAmountForAutoCapBetweenFund() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshFundView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGetCshMstFundView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail_BloombergAIM_CNCR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetGLBankBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummarywithGLBankBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerptCshPlacementSlipToTrustee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCashPoolFund() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashPoolFundComponent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshBufferSettingCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTotalSumSameDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetPlacementandProposeDeal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_FENNODEXCashFlowRPFPCBCC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpCYDATRAWithdrawalProcess() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Like the others, this returns a constant and reads no state, so the answer is the same
    ''' whether BreachDT holds rows or not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBreachDT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles change notifications for a collection and reruns InitVars only when an item is
    ''' removed. After a removal, the lookup in InitVars finds no table of that name, so the
    ''' matching field becomes Nothing instead of still referring to the detached table. Add and
    ''' Refresh notifications are ignored, so a table added later under a known name is not bound to
    ''' its field until InitVars runs by another path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only CollectionChangeAction.Remove is handled. The sender is not examined, so any
        ' collection wired to this handler triggers the same full refresh.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
