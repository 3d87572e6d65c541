Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        
        ''' <summary>
        ''' Handler signature for row changes on the corporate-event follow-up table. Like every
        ''' delegate in this list, it takes the sender as Object plus a typed argument object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetDataAfterUTFCorpEventRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetDataAfterUTFCorpEventRowChangeEvent)
        
        ''' <summary>
        ''' Handler for unit-transfer rows fetched by date and group ID. Its argument type, named
        ''' after the table, is what ties a handler to these rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUnitTransferByDateNGroupIDRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent)
        
        ''' <summary>
        ''' The GetData variant of the daily income table has its own handler. It is distinct from
        ''' the tmpUTFDailyIncomeDistTrn handler further down, so a method attached to one cannot be
        ''' attached to the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFCoolingOffRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFCoolingOffRowChangeEvent)
        
        ''' <summary>
        ''' Handler for the current unit and value rows. The Redeemption spelling is part of the
        ''' identifier and must be matched exactly when referring to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetEditnReversalViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetEditnReversalViewRowChangeEvent)
        
        ''' <summary>
        ''' The editing and view variants of inter-switch rows get separate handlers, because each
        ''' argument type carries its own row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchEditingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchEditingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetOrderDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetOrderDetailsRowChangeEvent)
        
        ''' <summary>
        ''' Stock-price row handler, using the same two-argument form as the rest.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetStockPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetStockPriceRowChangeEvent)
        
        ''' <summary>
        ''' Handler for the temporary daily income distribution table itself, as opposed to its sp_
        ''' GetData counterpart declared above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeDistTrnRowChangeEvent)
        
        ''' <summary>
        ''' Last delegate here, for the daily income table that carries fund names.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeWithFundNameRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeWithFundNameRowChangeEvent)
        
        ''' <summary>
        ''' Gives the dataset its identity and serialization settings, then creates one table object
        ''' per table field and registers it in Tables. Afterwards, each typed table field and its
        ''' Tables entry refer to the same instance. It is Private, so only code inside DsProUTFFo
        ''' can run it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName is used as the root element name when the dataset is written as XML and
            ' when its schema is produced.
            Me.DataSetName = "DsProUTFFo"
            ' An empty prefix means XML written from this dataset uses the namespace with no
            ' prefix on element names.
            Me.Prefix = ""
            ' The XML namespace applied to the schema and XML output. XML read with a different
            ' namespace will not map onto these tables.
            Me.Namespace = "http://tempuri.org/DsProUTFFo.xsd"
            ' With EnforceConstraints true, unique and foreign-key constraints are checked as rows
            ' change, and a violation raises ConstraintException. Setting it false during bulk
            ' loads defers the check until it is set back to true.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialization write the full schema along with the data, so the
            ' receiving side can rebuild the tables from the stream.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is constructed just before it is added. A DataTable can belong to only
            ' one DataSet, and these are all new instances.
            Me.tablepFoUTFSwitchTrn = New pFoUTFSwitchTrnDataTable()
            ' The add order fixes each table's index in Tables, so Tables(0) is pFoUTFSwitchTrn.
            ' Reordering these lines shifts every index after the moved entry.
            MyBase.Tables.Add(Me.tablepFoUTFSwitchTrn)
            Me.tablesp_UTFGetCurrentUnitnValueForRedeemption = New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable()
            ' Tables.Add throws DuplicateNameException if a table with the same name and namespace
            ' is already present. No two tables added here may share a name.
            MyBase.Tables.Add(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption)
            Me.tablepGetUTFSetDate = New pGetUTFSetDateDataTable()
            MyBase.Tables.Add(Me.tablepGetUTFSetDate)
            Me.tablesp_GetUnitTransferByDateNGroupID = New sp_GetUnitTransferByDateNGroupIDDataTable()
            MyBase.Tables.Add(Me.tablesp_GetUnitTransferByDateNGroupID)
            Me.tableaaUTFIncomeDistMethodCalsavo = New aaUTFIncomeDistMethodCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFIncomeDistMethodCalsavo)
            Me.tablespUTFTrnProcess = New spUTFTrnProcessDataTable()
            MyBase.Tables.Add(Me.tablespUTFTrnProcess)
            Me.tableBoUTFProcessSequenceCalsavo = New BoUTFProcessSequenceCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoUTFProcessSequenceCalsavo)
            Me.tableBoUTFProcessGrpCalsavo = New BoUTFProcessGrpCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoUTFProcessGrpCalsavo)
            Me.tableaaUTFTransactionLimitCalsavo = New aaUTFTransactionLimitCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFTransactionLimitCalsavo)
            Me.tableUTFEntryView = New UTFEntryViewDataTable()
            MyBase.Tables.Add(Me.tableUTFEntryView)
            Me.tablesp_CheckUTFFOPos = New sp_CheckUTFFOPosDataTable()
            MyBase.Tables.Add(Me.tablesp_CheckUTFFOPos)
            Me.tablespGenIncomeDistribution = New spGenIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespGenIncomeDistribution)
            Me.tablespEODUpdateReInvUnit = New spEODUpdateReInvUnitDataTable()
            MyBase.Tables.Add(Me.tablespEODUpdateReInvUnit)
            Me.tablespResetIncomeDistribution = New spResetIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespResetIncomeDistribution)
            Me.tablespIncomeDistAccUnitsDetails = New spIncomeDistAccUnitsDetailsDataTable()
            MyBase.Tables.Add(Me.tablespIncomeDistAccUnitsDetails)
            Me.tablepGetCrCnSumbyValueDate = New pGetCrCnSumbyValueDateDataTable()
            MyBase.Tables.Add(Me.tablepGetCrCnSumbyValueDate)
            Me.tableBoAAAUPricingTrn = New BoAAAUPricingTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingTrn)
            Me.tableBoAAAUPricingInputTrn = New BoAAAUPricingInputTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrn)
            Me.tableBoAAAUPricingInputTrnSettleDate = New BoAAAUPricingInputTrnSettleDateDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnSettleDate)
            Me.tableBoAAAUPricingInputTrnPerfEqual = New BoAAAUPricingInputTrnPerfEqualDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnPerfEqual)
            Me.table_Setting = New _SettingDataTable()
            ' The leading underscore is part of the identifier, matching the _SettingDataTable
            ' type name.
            MyBase.Tables.Add(Me.table_Setting)
            Me.tableaaDORDAVIOFundCalsavo = New aaDORDAVIOFundCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOFundCalsavo)
            Me.tablespAutoCreateMaturedFundOPOrder = New spAutoCreateMaturedFundOPOrderDataTable()
            MyBase.Tables.Add(Me.tablespAutoCreateMaturedFundOPOrder)
            Me.tablespUTFExecuteModule = New spUTFExecuteModuleDataTable()
            MyBase.Tables.Add(Me.tablespUTFExecuteModule)
            Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp = New pLorvoVexPositionMstHstSelectUTFCurCorpDataTable()
            MyBase.Tables.Add(Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp)
            Me.tablesp_UTFCoolingOff = New sp_UTFCoolingOffDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFCoolingOff)
            Me.tableaaUTFAttributeCalsavo = New aaUTFAttributeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFAttributeCalsavo)
            Me.tableaaUTFAttributeCodeCalsavo = New aaUTFAttributeCodeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFAttributeCodeCalsavo)
            Me.tableaaUTFRSPCalsavo = New aaUTFRSPCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPCalsavo)
            Me.tablesp_UTFGetStockPrice = New sp_UTFGetStockPriceDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetStockPrice)
            Me.tableBoUTFUnitPricesTrn = New BoUTFUnitPricesTrnDataTable()
            MyBase.Tables.Add(Me.tableBoUTFUnitPricesTrn)
            Me.tablesp_UTFGetEditnReversalView = New sp_UTFGetEditnReversalViewDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetEditnReversalView)
            Me.tablespSimulateIncomeDistribution = New spSimulateIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespSimulateIncomeDistribution)
            Me.tablespUTFMatchingProcess = New spUTFMatchingProcessDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcess)
            Me.tablespUTFMatchingProcessEdit = New spUTFMatchingProcessEditDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcessEdit)
            Me.tablespUTFUpdateInterSwitchInValue = New spUTFUpdateInterSwitchInValueDataTable()
            MyBase.Tables.Add(Me.tablespUTFUpdateInterSwitchInValue)
            Me.tableTrnImportFile = New TrnImportFileDataTable()
            ' Each remaining pair follows the same rule: the field is assigned first, then the
            ' same object is added. Adding before assigning would register a different or Nothing
            ' table.
            MyBase.Tables.Add(Me.tableTrnImportFile)
            Me.tableTrnClientBank = New TrnClientBankDataTable()
            MyBase.Tables.Add(Me.tableTrnClientBank)
            Me.tableTrnImportFileMap = New TrnImportFileMapDataTable()
            MyBase.Tables.Add(Me.tableTrnImportFileMap)
            Me.tableTrnMessage = New TrnMessageDataTable()
            MyBase.Tables.Add(Me.tableTrnMessage)
            Me.tableTempVVMapping = New TempVVMappingDataTable()
            MyBase.Tables.Add(Me.tableTempVVMapping)
            Me.tableaaUTFCorporateEvent = New aaUTFCorporateEventDataTable()
            MyBase.Tables.Add(Me.tableaaUTFCorporateEvent)
            Me.tablepaaUTFCorporateEventSelectStatus = New paaUTFCorporateEventSelectStatusDataTable()
            MyBase.Tables.Add(Me.tablepaaUTFCorporateEventSelectStatus)
            Me.tablesp_GetDataAfterUTFCorpEvent = New sp_GetDataAfterUTFCorpEventDataTable()
            MyBase.Tables.Add(Me.tablesp_GetDataAfterUTFCorpEvent)
            Me.tableTrnRSP = New TrnRSPDataTable()
            MyBase.Tables.Add(Me.tableTrnRSP)
            Me.tableaaUTFComCategoryCalsavo = New aaUTFComCategoryCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFComCategoryCalsavo)
            Me.tablespUTFFoListing = New spUTFFoListingDataTable()
            MyBase.Tables.Add(Me.tablespUTFFoListing)
            Me.tableaaUTFRSPOrderHst = New aaUTFRSPOrderHstDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPOrderHst)
            Me.tableFoUTFPositionTrn = New FoUTFPositionTrnDataTable()
            ' The position table and its history table, added next, are separate objects with
            ' separate rows. This method creates no DataRelation between any tables, so none are
            ' linked.
            MyBase.Tables.Add(Me.tableFoUTFPositionTrn)
            Me.tableFoUTFPositionTrnHst = New FoUTFPositionTrnHstDataTable()
            MyBase.Tables.Add(Me.tableFoUTFPositionTrnHst)
            Me.tablespGetIncDistributionUnit = New spGetIncDistributionUnitDataTable()
            MyBase.Tables.Add(Me.tablespGetIncDistributionUnit)
            Me.tablesp_UTFGetInterSwitchEditing = New sp_UTFGetInterSwitchEditingDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetInterSwitchEditing)
            Me.tablesp_UTFGetInterSwitchView = New sp_UTFGetInterSwitchViewDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetInterSwitchView)
            Me.tablesp_UTFGetOrderDetails = New sp_UTFGetOrderDetailsDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetOrderDetails)
            Me.tablepGetFoUTFTranApprovalByTradeDate = New pGetFoUTFTranApprovalByTradeDateDataTable()
            MyBase.Tables.Add(Me.tablepGetFoUTFTranApprovalByTradeDate)
            Me.tableaaUTFIncomeDistEvent = New aaUTFIncomeDistEventDataTable()
            MyBase.Tables.Add(Me.tableaaUTFIncomeDistEvent)
            Me.tableaaUTFRSPOrderHstArch = New aaUTFRSPOrderHstArchDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPOrderHstArch)
            Me.tablesp_GetUTFOrderByFundHouseNTradeDt = New sp_GetUTFOrderByFundHouseNTradeDtDataTable()
            MyBase.Tables.Add(Me.tablesp_GetUTFOrderByFundHouseNTradeDt)
            Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus = New pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable()
            MyBase.Tables.Add(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus)
            Me.tablefn_GetUTFFloatPrice = New fn_GetUTFFloatPriceDataTable()
            MyBase.Tables.Add(Me.tablefn_GetUTFFloatPrice)
            Me.tableBoUTFDistTrn = New BoUTFDistTrnDataTable()
            MyBase.Tables.Add(Me.tableBoUTFDistTrn)
            Me.tablefn_UTFSetProcessAccDate = New fn_UTFSetProcessAccDateDataTable()
            MyBase.Tables.Add(Me.tablefn_UTFSetProcessAccDate)
            Me.tabletmpUTFDailyIncomeDistTrn = New tmpUTFDailyIncomeDistTrnDataTable()
            ' If any table constructor throws, InitClass stops there: tables after it are never
            ' created, and their fields stay Nothing.
            MyBase.Tables.Add(Me.tabletmpUTFDailyIncomeDistTrn)
            Me.tablespGenDailyIncomeDistTrn = New spGenDailyIncomeDistTrnDataTable()
            MyBase.Tables.Add(Me.tablespGenDailyIncomeDistTrn)
            Me.tablespUTFMatchingProcessRetail = New spUTFMatchingProcessRetailDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcessRetail)
            Me.tableaaUTFSecurityPdf = New aaUTFSecurityPdfDataTable()
            MyBase.Tables.Add(Me.tableaaUTFSecurityPdf)
            Me.tablesp_GetCommisionChargesRate = New sp_GetCommisionChargesRateDataTable()
            MyBase.Tables.Add(Me.tablesp_GetCommisionChargesRate)
            Me.tabletmpUTFDailyIncomeWithFundName = New tmpUTFDailyIncomeWithFundNameDataTable()
            MyBase.Tables.Add(Me.tabletmpUTFDailyIncomeWithFundName)
            Me.tablesp_tmpUTFDailyIncomeDistTrnGetData = New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable()
            MyBase.Tables.Add(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData)
            Me.tableFoUTFLoaddataorder = New FoUTFLoaddataorderDataTable()
            ' Last table added. After this line, Tables holds the 70 tables created above, in
            ' exactly this order.
            MyBase.Tables.Add(Me.tableFoUTFLoaddataorder)
        End Sub
        
    End Class
End Namespace
