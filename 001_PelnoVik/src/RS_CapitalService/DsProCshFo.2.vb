' Defines part of a typed DataSet that holds a fixed set of named, strongly typed tables. It keeps
' one field per table, each pointing at the same table object that sits in the base Tables
' collection. InitClass builds the empty tables. ReadXmlSerializable rebuilds them from XML, and
' GetSchemaSerializable writes the current schema out again. InitVars and SchemaChanged must
' re-bind the fields whenever tables are replaced or removed, so that the fields never point at
' tables the collection no longer holds. The table name strings are the only link between the
' collection and the fields, so each name must be spelled the same in all four places.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        ''' <summary>
        ''' Rebuilds the DataSet from an XML reader along one of two paths. The choice depends on
        ''' whether the incoming XML carries its own schema, which DetermineSchemaSerializationMode
        ''' reads from the stream. Either path ends with InitVars, so the typed table fields match
        ''' whatever tables the collection holds after the read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' With an embedded schema, the XML may describe tables and columns that differ from
            ' those InitClass created. So the data is first loaded into an untyped scratch
            ' DataSet, and only the table names this class knows are wrapped in their typed
            ' classes.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the current tables. Without it, adding a typed table under a name
                ' that already exists in the collection would throw a duplicate name error from
                ' the DataTableCollection.
                Me.Reset
                ' The scratch DataSet takes both the schema and the rows from the reader in one
                ' ReadXml call. Its tables then act as the source for the typed wrappers and the
                ' merge below.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                ' Each known table is wrapped only if the XML actually contained it. For example,
                ' XML holding only "BreachDT" adds just that typed table, and after InitVars every
                ' other typed field is Nothing.
                If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                    ' The untyped scratch table is passed to the typed class's constructor, which
                    ' builds the typed table this DataSet keeps. The later Merge matches scratch
                    ' tables to these typed tables by name.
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
                ' This is the last known name. A table in the XML whose name matches none of these
                ' checks is not wrapped here, and the Merge below adds it as a plain DataTable
                ' with no typed field.
                If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                    MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
                End If
                ' The DataSet-level settings are copied from what the XML declared, so that a
                ' later write reproduces the same identity, XML namespace, locale and case rules.
                ' These values replace the ones InitClass set.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is copied as well, so the constraint checking of the incoming
                ' data carries over. If it is true and the merged rows break a constraint, the
                ' merge can fail.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge brings the rows from the scratch tables into the same-named typed tables.
                ' Passing False for preserveChanges lets incoming values win over current ones.
                ' MissingSchemaAction.Add adds any table or column that the typed tables lack
                ' instead of dropping it.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Re-binds every typed field to the tables now in the collection. Reset and the
                ' Add calls above replaced the objects that the fields pointed at, so without this
                ' step the fields would refer to the discarded tables.
                Me.InitVars
            Else
                ' Without an embedded schema, the XML is read straight into the typed tables that
                ' already exist, so their own column definitions decide which data is kept.
                Me.ReadXml(reader)
                ' InitVars still runs on this path, so the typed fields and each table's cached
                ' column references are refreshed after ReadXml has loaded the data.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the XmlSchema object that XML serialization asks for. It writes this DataSet's
        ''' schema as XML text into memory, then parses that text back into an XmlSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The MemoryStream lives only inside this call. The schema text makes a round trip
            ' through it, from WriteXmlSchema to XmlSchema.Read.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter use its default encoding, which is UTF-8.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Writing leaves the stream positioned at its end. Without rewinding it to 0, the
            ' reader would start at the end and find no schema to read.
            stream.Position = 0
            ' Passing Nothing as the validation handler means a schema error raises an exception
            ' instead of being reported to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand for InitVars(True): it re-binds every typed table field and also refreshes
        ''' each table's own cached members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(True)
        End Sub
        
        ''' <summary>
        ''' Looks up each table by its fixed name and casts it to its typed class. If no table has
        ''' that name, the field becomes Nothing. If a table with that name exists but is not of the
        ''' typed class, CType throws InvalidCastException. When initTable is True, each table that
        ''' is present also runs its own InitVars; when it is False, only the DataSet-level fields
        ''' are re-bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' For example, after an XML read that had no "sp_GenCashProjection" table, this
            ' assigns Nothing, and the null check below skips that table's InitVars.
            Me.tablesp_GenCashProjection = CType(MyBase.Tables("sp_GenCashProjection"),sp_GenCashProjectionDataTable)
            ' The initTable flag is checked separately for each table, so a False value leaves
            ' every table's internal state untouched while still refreshing all of the fields.
            If (initTable = True) Then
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
            ' Names that begin with an underscore are looked up exactly as written. The string
            ' here must match the name used in InitClass and ReadXmlSerializable, or the field
            ' will stay Nothing.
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
            ' This is the last table in the fixed order. Any table added to InitClass needs a
            ' matching lookup here, or its field would go stale after a read or a removal.
            Me.tableBreachDT = CType(MyBase.Tables("BreachDT"),BreachDTDataTable)
            If (initTable = True) Then
                If (Not (Me.tableBreachDT) Is Nothing) Then
                    Me.tableBreachDT.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets up a new, empty instance. It fixes the DataSet's identity and serialization mode,
        ''' then creates one empty typed table per known name and adds it to the base collection.
        ''' Each field and its collection entry are the same object from the start, so InitVars
        ''' would find exactly these tables by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the DataSet is written as XML.
            Me.DataSetName = "DsProCshFo"
            Me.Prefix = ""
            ' The XML namespace used when writing and expected when reading. Changing it would
            ' stop XML written under the old value from matching these tables by namespace.
            Me.Namespace = "http://tempuri.org/DsProCshFo.xsd"
            ' With constraints enforced, adding rows that break a table's keys or constraints
            ' raises an exception instead of being accepted.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization embed the schema. On reading that output back,
            ' DetermineSchemaSerializationMode reports IncludeSchema, and ReadXmlSerializable
            ' takes its scratch-DataSet branch.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Every table is created empty and added right away. The Add would throw if a table of
            ' the same name were already in the collection, which cannot happen on a fresh
            ' instance.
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
            ' The last Add completes the set, so each known name now has one typed table that its
            ' field points at.
            MyBase.Tables.Add(Me.tableBreachDT)
        End Sub
        
        ''' <summary>
        ''' Methods named ShouldSerialize followed by a property name are found by the component
        ''' model when it decides whether to persist that property. Returning False keeps this table
        ''' property out of that persistence, so its contents are written only through the DataSet's
        ''' own XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashProjection() As Boolean
            ' The result is a fixed False. It does not change with whether the table holds rows.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashProjectionSummary() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RptRCCashFlowDetails() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetMaxPrintPageFlag() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RptCshHolding() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCshProposeTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The same pattern applies to names with a leading underscore. The method name must match
        ''' the property name exactly for the component model to pair them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_FoCshBankDetail() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashProjectionSummaryTodaySettFlag() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenRCSODCashAvailable() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenRCBankDetail() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetTBBankAmountForAutoCapBetweenFund() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCshFundView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeGetCshMstFundView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCshPositionTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCshPositionTrnHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_FoCshBankDetail_BloombergAIM_CNCR() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetGLBankBalance() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashProjectionSummarywithGLBankBalance() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializerptCshPlacementSlipToTrustee() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeCashPoolFund() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashPoolFundComponent() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoCshBufferSettingCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GenCashProjectionSummaryTotalSumSameDate() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetPlacementandProposeDeal() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_FENNODEXCashFlowRPFPCBCC() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpCYDATRAWithdrawalProcess() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' As with every other table here, the constant False keeps this table property out of
        ''' property-based persistence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBreachDT() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reacts to changes in a collection. When attached to a CollectionChangeEventHandler for
        ''' the table collection, it keeps the typed fields from pointing at removed tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals trigger a re-bind. For example, removing "BreachDT" from Tables runs
            ' InitVars, which sets tableBreachDT to Nothing and refreshes the tables that remain.
            ' Add and Refresh actions are ignored.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
    End Class
    
End Namespace
