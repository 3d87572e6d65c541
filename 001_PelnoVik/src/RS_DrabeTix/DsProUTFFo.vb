' Rebinds the typed table fields of the DsProUTFFo data set to the DataTable objects currently
' held in the base DataSet.Tables collection. Each table is looked up by its string name and cast
' to its typed table class. InitVars walks the tables in a fixed sequence, one block per table,
' and each block writes only its own field. When it is called with initTable True, it also runs
' the InitVars of each table it found, in the same sequence. A table that is missing leaves its
' field Nothing. A table of the wrong class stops the pass with an exception.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each typed field holds the reference taken from MyBase.Tables at the moment this runs.
        ''' Tables added, removed or replaced in the collection afterwards show up in the fields
        ''' only when InitVars runs again. The DebuggerNonUserCode attribute makes the debugger step
        ''' over this method by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Tables(name) returns Nothing when no table has that name, and CType of Nothing to a
            ' class gives Nothing, so a missing table leaves the field Nothing without an error. A
            ' table that exists under this name but is not a pFoUTFSwitchTrnDataTable makes CType
            ' throw InvalidCastException.
            Me.tablepFoUTFSwitchTrn = CType(MyBase.Tables("pFoUTFSwitchTrn"),pFoUTFSwitchTrnDataTable)
            ' The field above is assigned whatever initTable is; the flag only decides whether the
            ' table's own InitVars also runs. For example, with initTable False and
            ' pFoUTFSwitchTrn present, the field is set and nothing else happens in this block.
            If (initTable = true) Then
                ' In Visual Basic, Not binds more loosely than Is, so this reads as Not (field Is
                ' Nothing). The guard stops a missing table from causing a NullReferenceException
                ' on the InitVars call below.
                If (Not (Me.tablepFoUTFSwitchTrn) Is Nothing) Then
                    Me.tablepFoUTFSwitchTrn.InitVars
                End If
            End If
            ' The key string must match the table's name in the collection. If the table is
            ' renamed or removed while this string stays the same, the lookup quietly gives
            ' Nothing and the field stays Nothing, instead of failing here.
            Me.tablesp_UTFGetCurrentUnitnValueForRedeemption = CType(MyBase.Tables("sp_UTFGetCurrentUnitnValueForRedeemption"),sp_UTFGetCurrentUnitnValueForRedeemptionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetCurrentUnitnValueForRedeemption) Is Nothing) Then
                    Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.InitVars
                End If
            End If
            ' Example: with initTable True and pGetUTFSetDate present as a
            ' pGetUTFSetDateDataTable, the field is set, the guard passes and that table's
            ' InitVars runs. If pGetUTFSetDate were absent, the field would be Nothing and the
            ' inner call would be skipped.
            Me.tablepGetUTFSetDate = CType(MyBase.Tables("pGetUTFSetDate"),pGetUTFSetDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetUTFSetDate) Is Nothing) Then
                    Me.tablepGetUTFSetDate.InitVars
                End If
            End If
            ' The blocks run strictly from top to bottom with no exception handling. If this cast
            ' throws, the fields from here onward keep whatever references they held before the
            ' call. The fields above already point at the current tables, so the data set is left
            ' half refreshed.
            Me.tablesp_GetUnitTransferByDateNGroupID = CType(MyBase.Tables("sp_GetUnitTransferByDateNGroupID"),sp_GetUnitTransferByDateNGroupIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetUnitTransferByDateNGroupID) Is Nothing) Then
                    Me.tablesp_GetUnitTransferByDateNGroupID.InitVars
                End If
            End If
            ' The null check sits inside the initTable test. When initTable is False, the field is
            ' still assigned but never inspected.
            Me.tableaaUTFIncomeDistMethodCalsavo = CType(MyBase.Tables("aaUTFIncomeDistMethodCalsavo"),aaUTFIncomeDistMethodCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFIncomeDistMethodCalsavo) Is Nothing) Then
                    Me.tableaaUTFIncomeDistMethodCalsavo.InitVars
                End If
            End If
            ' This block reads only MyBase.Tables and writes only tablespUTFTrnProcess, like every
            ' block in this method. Moving blocks around therefore changes no field value here,
            ' though the tables' own InitVars calls would run in a different order.
            Me.tablespUTFTrnProcess = CType(MyBase.Tables("spUTFTrnProcess"),spUTFTrnProcessDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFTrnProcess) Is Nothing) Then
                    Me.tablespUTFTrnProcess.InitVars
                End If
            End If
            ' BoUTFProcessSequenceCalsavo and BoUTFProcessGrpCalsavo below are separate keys with
            ' separate lookups. Either one can be present while the other is Nothing, and neither
            ' block checks the other.
            Me.tableBoUTFProcessSequenceCalsavo = CType(MyBase.Tables("BoUTFProcessSequenceCalsavo"),BoUTFProcessSequenceCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoUTFProcessSequenceCalsavo) Is Nothing) Then
                    Me.tableBoUTFProcessSequenceCalsavo.InitVars
                End If
            End If
            Me.tableBoUTFProcessGrpCalsavo = CType(MyBase.Tables("BoUTFProcessGrpCalsavo"),BoUTFProcessGrpCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoUTFProcessGrpCalsavo) Is Nothing) Then
                    Me.tableBoUTFProcessGrpCalsavo.InitVars
                End If
            End If
            ' With initTable True, the aaUTFTransactionLimitCalsavo table runs its own InitVars
            ' before the next lookup starts. Whatever that call does is finished before
            ' UTFEntryView is read.
            Me.tableaaUTFTransactionLimitCalsavo = CType(MyBase.Tables("aaUTFTransactionLimitCalsavo"),aaUTFTransactionLimitCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFTransactionLimitCalsavo) Is Nothing) Then
                    Me.tableaaUTFTransactionLimitCalsavo.InitVars
                End If
            End If
            Me.tableUTFEntryView = CType(MyBase.Tables("UTFEntryView"),UTFEntryViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tableUTFEntryView) Is Nothing) Then
                    Me.tableUTFEntryView.InitVars
                End If
            End If
            ' The cast names the exact typed class sp_CheckUTFFOPosDataTable. A plain DataTable
            ' stored under this key, for example one added by name at run time, would throw here
            ' rather than yield Nothing.
            Me.tablesp_CheckUTFFOPos = CType(MyBase.Tables("sp_CheckUTFFOPos"),sp_CheckUTFFOPosDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CheckUTFFOPos) Is Nothing) Then
                    Me.tablesp_CheckUTFFOPos.InitVars
                End If
            End If
            Me.tablespGenIncomeDistribution = CType(MyBase.Tables("spGenIncomeDistribution"),spGenIncomeDistributionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGenIncomeDistribution) Is Nothing) Then
                    Me.tablespGenIncomeDistribution.InitVars
                End If
            End If
            ' spEODUpdateReInvUnit follows the same rule as the blocks above: the lookup and
            ' assignment always happen, and the InitVars call happens only for a non-Nothing table
            ' when initTable is True.
            Me.tablespEODUpdateReInvUnit = CType(MyBase.Tables("spEODUpdateReInvUnit"),spEODUpdateReInvUnitDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespEODUpdateReInvUnit) Is Nothing) Then
                    Me.tablespEODUpdateReInvUnit.InitVars
                End If
            End If
            Me.tablespResetIncomeDistribution = CType(MyBase.Tables("spResetIncomeDistribution"),spResetIncomeDistributionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespResetIncomeDistribution) Is Nothing) Then
                    Me.tablespResetIncomeDistribution.InitVars
                End If
            End If
            ' Each lookup goes through the collection indexer again rather than through a cached
            ' list. A long pass like this one costs one name lookup per table, whatever initTable
            ' is.
            Me.tablespIncomeDistAccUnitsDetails = CType(MyBase.Tables("spIncomeDistAccUnitsDetails"),spIncomeDistAccUnitsDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespIncomeDistAccUnitsDetails) Is Nothing) Then
                    Me.tablespIncomeDistAccUnitsDetails.InitVars
                End If
            End If
            Me.tablepGetCrCnSumbyValueDate = CType(MyBase.Tables("pGetCrCnSumbyValueDate"),pGetCrCnSumbyValueDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetCrCnSumbyValueDate) Is Nothing) Then
                    Me.tablepGetCrCnSumbyValueDate.InitVars
                End If
            End If
            ' Each of the four BoAAAUPricing blocks from here to the _Setting block does its own
            ' lookup. Finding one of these keys says nothing about the others, so any of the four
            ' fields can be Nothing on its own.
            Me.tableBoAAAUPricingTrn = CType(MyBase.Tables("BoAAAUPricingTrn"),BoAAAUPricingTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAUPricingTrn) Is Nothing) Then
                    Me.tableBoAAAUPricingTrn.InitVars
                End If
            End If
            Me.tableBoAAAUPricingInputTrn = CType(MyBase.Tables("BoAAAUPricingInputTrn"),BoAAAUPricingInputTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAUPricingInputTrn) Is Nothing) Then
                    Me.tableBoAAAUPricingInputTrn.InitVars
                End If
            End If
            Me.tableBoAAAUPricingInputTrnSettleDate = CType(MyBase.Tables("BoAAAUPricingInputTrnSettleDate"),BoAAAUPricingInputTrnSettleDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAUPricingInputTrnSettleDate) Is Nothing) Then
                    Me.tableBoAAAUPricingInputTrnSettleDate.InitVars
                End If
            End If
            Me.tableBoAAAUPricingInputTrnPerfEqual = CType(MyBase.Tables("BoAAAUPricingInputTrnPerfEqual"),BoAAAUPricingInputTrnPerfEqualDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAUPricingInputTrnPerfEqual) Is Nothing) Then
                    Me.tableBoAAAUPricingInputTrnPerfEqual.InitVars
                End If
            End If
            ' The leading underscore is part of both the key string and the typed class name. The
            ' key is matched exactly as written, underscore included.
            Me.table_Setting = CType(MyBase.Tables("_Setting"),_SettingDataTable)
            If (initTable = true) Then
                If (Not (Me.table_Setting) Is Nothing) Then
                    Me.table_Setting.InitVars
                End If
            End If
            Me.tableaaDORDAVIOFundCalsavo = CType(MyBase.Tables("aaDORDAVIOFundCalsavo"),aaDORDAVIOFundCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOFundCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOFundCalsavo.InitVars
                End If
            End If
            ' If spAutoCreateMaturedFundOPOrder is absent, only this field becomes Nothing; the
            ' pass carries on with spUTFExecuteModule below, because a missing table raises
            ' nothing.
            Me.tablespAutoCreateMaturedFundOPOrder = CType(MyBase.Tables("spAutoCreateMaturedFundOPOrder"),spAutoCreateMaturedFundOPOrderDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespAutoCreateMaturedFundOPOrder) Is Nothing) Then
                    Me.tablespAutoCreateMaturedFundOPOrder.InitVars
                End If
            End If
            Me.tablespUTFExecuteModule = CType(MyBase.Tables("spUTFExecuteModule"),spUTFExecuteModuleDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFExecuteModule) Is Nothing) Then
                    Me.tablespUTFExecuteModule.InitVars
                End If
            End If
            ' Only the string in Tables(...) decides which table is fetched, so this long key must
            ' stay identical to the table's name. The field and class names play no part in the
            ' lookup.
            Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectUTFCurCorp"),pLorvoVexPositionMstHstSelectUTFCurCorpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp.InitVars
                End If
            End If
            Me.tablesp_UTFCoolingOff = CType(MyBase.Tables("sp_UTFCoolingOff"),sp_UTFCoolingOffDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFCoolingOff) Is Nothing) Then
                    Me.tablesp_UTFCoolingOff.InitVars
                End If
            End If
            ' aaUTFAttributeCalsavo and aaUTFAttributeCodeCalsavo, in the next block, are distinct
            ' keys. The exact-name lookup for one never returns the other, even though one name is
            ' a prefix of the other.
            Me.tableaaUTFAttributeCalsavo = CType(MyBase.Tables("aaUTFAttributeCalsavo"),aaUTFAttributeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFAttributeCalsavo) Is Nothing) Then
                    Me.tableaaUTFAttributeCalsavo.InitVars
                End If
            End If
            Me.tableaaUTFAttributeCodeCalsavo = CType(MyBase.Tables("aaUTFAttributeCodeCalsavo"),aaUTFAttributeCodeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFAttributeCodeCalsavo) Is Nothing) Then
                    Me.tableaaUTFAttributeCodeCalsavo.InitVars
                End If
            End If
            Me.tableaaUTFRSPCalsavo = CType(MyBase.Tables("aaUTFRSPCalsavo"),aaUTFRSPCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFRSPCalsavo) Is Nothing) Then
                    Me.tableaaUTFRSPCalsavo.InitVars
                End If
            End If
            ' As with every block here, a failing cast on sp_UTFGetStockPrice would leave
            ' BoUTFUnitPricesTrn and every later field holding their earlier references.
            Me.tablesp_UTFGetStockPrice = CType(MyBase.Tables("sp_UTFGetStockPrice"),sp_UTFGetStockPriceDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetStockPrice) Is Nothing) Then
                    Me.tablesp_UTFGetStockPrice.InitVars
                End If
            End If
            Me.tableBoUTFUnitPricesTrn = CType(MyBase.Tables("BoUTFUnitPricesTrn"),BoUTFUnitPricesTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoUTFUnitPricesTrn) Is Nothing) Then
                    Me.tableBoUTFUnitPricesTrn.InitVars
                End If
            End If
            ' With initTable False, this block and every other block only refresh references. The
            ' tables' own InitVars methods run only when the caller passes True.
            Me.tablesp_UTFGetEditnReversalView = CType(MyBase.Tables("sp_UTFGetEditnReversalView"),sp_UTFGetEditnReversalViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetEditnReversalView) Is Nothing) Then
                    Me.tablesp_UTFGetEditnReversalView.InitVars
                End If
            End If
            Me.tablespSimulateIncomeDistribution = CType(MyBase.Tables("spSimulateIncomeDistribution"),spSimulateIncomeDistributionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespSimulateIncomeDistribution) Is Nothing) Then
                    Me.tablespSimulateIncomeDistribution.InitVars
                End If
            End If
            ' spUTFMatchingProcessEdit is looked up here, while spUTFMatchingProcessRetail and
            ' spUTFMatchingProcess are handled near the end. Each uses its own key and field, so
            ' the three never share a reference.
            Me.tablespUTFMatchingProcessEdit = CType(MyBase.Tables("spUTFMatchingProcessEdit"),spUTFMatchingProcessEditDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFMatchingProcessEdit) Is Nothing) Then
                    Me.tablespUTFMatchingProcessEdit.InitVars
                End If
            End If
            Me.tablespUTFUpdateInterSwitchInValue = CType(MyBase.Tables("spUTFUpdateInterSwitchInValue"),spUTFUpdateInterSwitchInValueDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFUpdateInterSwitchInValue) Is Nothing) Then
                    Me.tablespUTFUpdateInterSwitchInValue.InitVars
                End If
            End If
            ' The four Trn blocks from here to TempVVMapping follow the same order rule. With
            ' initTable True, a present table finishes its own InitVars before the next key is
            ' looked up.
            Me.tableTrnImportFile = CType(MyBase.Tables("TrnImportFile"),TrnImportFileDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrnImportFile) Is Nothing) Then
                    Me.tableTrnImportFile.InitVars
                End If
            End If
            Me.tableTrnClientBank = CType(MyBase.Tables("TrnClientBank"),TrnClientBankDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrnClientBank) Is Nothing) Then
                    Me.tableTrnClientBank.InitVars
                End If
            End If
            Me.tableTrnImportFileMap = CType(MyBase.Tables("TrnImportFileMap"),TrnImportFileMapDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrnImportFileMap) Is Nothing) Then
                    Me.tableTrnImportFileMap.InitVars
                End If
            End If
            Me.tableTrnMessage = CType(MyBase.Tables("TrnMessage"),TrnMessageDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrnMessage) Is Nothing) Then
                    Me.tableTrnMessage.InitVars
                End If
            End If
            ' TempVVMapping is treated like any other table. Its field is Nothing whenever no
            ' table under that key is in the collection at the time of the call.
            Me.tableTempVVMapping = CType(MyBase.Tables("TempVVMapping"),TempVVMappingDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTempVVMapping) Is Nothing) Then
                    Me.tableTempVVMapping.InitVars
                End If
            End If
            Me.tableaaUTFCorporateEvent = CType(MyBase.Tables("aaUTFCorporateEvent"),aaUTFCorporateEventDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFCorporateEvent) Is Nothing) Then
                    Me.tableaaUTFCorporateEvent.InitVars
                End If
            End If
            ' The key paaUTFCorporateEventSelectStatus is distinct from aaUTFCorporateEvent above.
            ' An exact lookup of one does not match the other.
            Me.tablepaaUTFCorporateEventSelectStatus = CType(MyBase.Tables("paaUTFCorporateEventSelectStatus"),paaUTFCorporateEventSelectStatusDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaUTFCorporateEventSelectStatus) Is Nothing) Then
                    Me.tablepaaUTFCorporateEventSelectStatus.InitVars
                End If
            End If
            Me.tablesp_GetDataAfterUTFCorpEvent = CType(MyBase.Tables("sp_GetDataAfterUTFCorpEvent"),sp_GetDataAfterUTFCorpEventDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetDataAfterUTFCorpEvent) Is Nothing) Then
                    Me.tablesp_GetDataAfterUTFCorpEvent.InitVars
                End If
            End If
            ' A TrnRSP table that is present but of another class throws here. The
            ' aaUTFComCategoryCalsavo block and everything after it are then not reached.
            Me.tableTrnRSP = CType(MyBase.Tables("TrnRSP"),TrnRSPDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTrnRSP) Is Nothing) Then
                    Me.tableTrnRSP.InitVars
                End If
            End If
            Me.tableaaUTFComCategoryCalsavo = CType(MyBase.Tables("aaUTFComCategoryCalsavo"),aaUTFComCategoryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFComCategoryCalsavo) Is Nothing) Then
                    Me.tableaaUTFComCategoryCalsavo.InitVars
                End If
            End If
            Me.tablespUTFFoListing = CType(MyBase.Tables("spUTFFoListing"),spUTFFoListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFFoListing) Is Nothing) Then
                    Me.tablespUTFFoListing.InitVars
                End If
            End If
            ' aaUTFRSPOrderHst and aaUTFRSPOrderHstArch, further down, are looked up separately.
            ' Each field reflects only the table stored under its own key.
            Me.tableaaUTFRSPOrderHst = CType(MyBase.Tables("aaUTFRSPOrderHst"),aaUTFRSPOrderHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFRSPOrderHst) Is Nothing) Then
                    Me.tableaaUTFRSPOrderHst.InitVars
                End If
            End If
            ' FoUTFPositionTrn and FoUTFPositionTrnHst, in the next block, are distinct keys. The
            ' lookup for FoUTFPositionTrn does not return the Hst table, and each field can be
            ' Nothing on its own.
            Me.tableFoUTFPositionTrn = CType(MyBase.Tables("FoUTFPositionTrn"),FoUTFPositionTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFoUTFPositionTrn) Is Nothing) Then
                    Me.tableFoUTFPositionTrn.InitVars
                End If
            End If
            Me.tableFoUTFPositionTrnHst = CType(MyBase.Tables("FoUTFPositionTrnHst"),FoUTFPositionTrnHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFoUTFPositionTrnHst) Is Nothing) Then
                    Me.tableFoUTFPositionTrnHst.InitVars
                End If
            End If
            Me.tablespGetIncDistributionUnit = CType(MyBase.Tables("spGetIncDistributionUnit"),spGetIncDistributionUnitDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetIncDistributionUnit) Is Nothing) Then
                    Me.tablespGetIncDistributionUnit.InitVars
                End If
            End If
            ' sp_UTFGetInterSwitchEditing and sp_UTFGetInterSwitchView, in the next block, use
            ' separate keys, fields and typed classes. Refreshing one does not touch the other.
            Me.tablesp_UTFGetInterSwitchEditing = CType(MyBase.Tables("sp_UTFGetInterSwitchEditing"),sp_UTFGetInterSwitchEditingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetInterSwitchEditing) Is Nothing) Then
                    Me.tablesp_UTFGetInterSwitchEditing.InitVars
                End If
            End If
            Me.tablesp_UTFGetInterSwitchView = CType(MyBase.Tables("sp_UTFGetInterSwitchView"),sp_UTFGetInterSwitchViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetInterSwitchView) Is Nothing) Then
                    Me.tablesp_UTFGetInterSwitchView.InitVars
                End If
            End If
            Me.tablesp_UTFGetOrderDetails = CType(MyBase.Tables("sp_UTFGetOrderDetails"),sp_UTFGetOrderDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UTFGetOrderDetails) Is Nothing) Then
                    Me.tablesp_UTFGetOrderDetails.InitVars
                End If
            End If
            ' After this block runs with initTable True, pGetFoUTFTranApprovalByTradeDate has had
            ' its own InitVars called, provided the table was found and of the right class.
            Me.tablepGetFoUTFTranApprovalByTradeDate = CType(MyBase.Tables("pGetFoUTFTranApprovalByTradeDate"),pGetFoUTFTranApprovalByTradeDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetFoUTFTranApprovalByTradeDate) Is Nothing) Then
                    Me.tablepGetFoUTFTranApprovalByTradeDate.InitVars
                End If
            End If
            Me.tableaaUTFIncomeDistEvent = CType(MyBase.Tables("aaUTFIncomeDistEvent"),aaUTFIncomeDistEventDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFIncomeDistEvent) Is Nothing) Then
                    Me.tableaaUTFIncomeDistEvent.InitVars
                End If
            End If
            Me.tableaaUTFRSPOrderHstArch = CType(MyBase.Tables("aaUTFRSPOrderHstArch"),aaUTFRSPOrderHstArchDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFRSPOrderHstArch) Is Nothing) Then
                    Me.tableaaUTFRSPOrderHstArch.InitVars
                End If
            End If
            Me.tablesp_GetUTFOrderByFundHouseNTradeDt = CType(MyBase.Tables("sp_GetUTFOrderByFundHouseNTradeDt"),sp_GetUTFOrderByFundHouseNTradeDtDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetUTFOrderByFundHouseNTradeDt) Is Nothing) Then
                    Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InitVars
                End If
            End If
            ' The cast to pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable is a class check on the
            ' stored object. A table of the right name but another class fails here instead of
            ' being accepted.
            Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus = CType(MyBase.Tables("pFoUTFPositionTrnCheckUTFTrnIDStatus"),pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus) Is Nothing) Then
                    Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus.InitVars
                End If
            End If
            ' A key starting with fn_ is still just a table name in this collection. This method
            ' handles it exactly like every other table.
            Me.tablefn_GetUTFFloatPrice = CType(MyBase.Tables("fn_GetUTFFloatPrice"),fn_GetUTFFloatPriceDataTable)
            If (initTable = true) Then
                If (Not (Me.tablefn_GetUTFFloatPrice) Is Nothing) Then
                    Me.tablefn_GetUTFFloatPrice.InitVars
                End If
            End If
            Me.tableBoUTFDistTrn = CType(MyBase.Tables("BoUTFDistTrn"),BoUTFDistTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoUTFDistTrn) Is Nothing) Then
                    Me.tableBoUTFDistTrn.InitVars
                End If
            End If
            ' fn_UTFSetProcessAccDate follows the same pattern. Absent means a Nothing field and
            ' no InitVars call, whatever initTable is.
            Me.tablefn_UTFSetProcessAccDate = CType(MyBase.Tables("fn_UTFSetProcessAccDate"),fn_UTFSetProcessAccDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablefn_UTFSetProcessAccDate) Is Nothing) Then
                    Me.tablefn_UTFSetProcessAccDate.InitVars
                End If
            End If
            ' tmpUTFDailyIncomeDistTrn and tmpUTFDailyIncomeWithFundName, further down, are
            ' separate keys. Neither block reads the other's field.
            Me.tabletmpUTFDailyIncomeDistTrn = CType(MyBase.Tables("tmpUTFDailyIncomeDistTrn"),tmpUTFDailyIncomeDistTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tabletmpUTFDailyIncomeDistTrn) Is Nothing) Then
                    Me.tabletmpUTFDailyIncomeDistTrn.InitVars
                End If
            End If
            Me.tablespGenDailyIncomeDistTrn = CType(MyBase.Tables("spGenDailyIncomeDistTrn"),spGenDailyIncomeDistTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGenDailyIncomeDistTrn) Is Nothing) Then
                    Me.tablespGenDailyIncomeDistTrn.InitVars
                End If
            End If
            Me.tablespUTFMatchingProcessRetail = CType(MyBase.Tables("spUTFMatchingProcessRetail"),spUTFMatchingProcessRetailDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUTFMatchingProcessRetail) Is Nothing) Then
                    Me.tablespUTFMatchingProcessRetail.InitVars
                End If
            End If
            Me.tableaaUTFSecurityPdf = CType(MyBase.Tables("aaUTFSecurityPdf"),aaUTFSecurityPdfDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaUTFSecurityPdf) Is Nothing) Then
                    Me.tableaaUTFSecurityPdf.InitVars
                End If
            End If
            ' Between the sp_GetCommisionChargesRate lookup and its InitVars call there is no
            ' other work, so the call acts on the table just assigned to the field.
            Me.tablesp_GetCommisionChargesRate = CType(MyBase.Tables("sp_GetCommisionChargesRate"),sp_GetCommisionChargesRateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetCommisionChargesRate) Is Nothing) Then
                    Me.tablesp_GetCommisionChargesRate.InitVars
                End If
            End If
            Me.tabletmpUTFDailyIncomeWithFundName = CType(MyBase.Tables("tmpUTFDailyIncomeWithFundName"),tmpUTFDailyIncomeWithFundNameDataTable)
            If (initTable = true) Then
                If (Not (Me.tabletmpUTFDailyIncomeWithFundName) Is Nothing) Then
                    Me.tabletmpUTFDailyIncomeWithFundName.InitVars
                End If
            End If
            Me.tablesp_tmpUTFDailyIncomeDistTrnGetData = CType(MyBase.Tables("sp_tmpUTFDailyIncomeDistTrnGetData"),sp_tmpUTFDailyIncomeDistTrnGetDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_tmpUTFDailyIncomeDistTrnGetData) Is Nothing) Then
                    Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.InitVars
                End If
            End If
            ' The key is written FoUTFLoadDataOrder, while the field and class use
            ' FoUTFLoaddataorder; only the string takes part in the lookup. DataTableCollection
            ' tries an exact match first. If that fails, it falls back to a case-insensitive match
            ' when exactly one table qualifies.
            Me.tableFoUTFLoaddataorder = CType(MyBase.Tables("FoUTFLoadDataOrder"),FoUTFLoaddataorderDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFoUTFLoaddataorder) Is Nothing) Then
                    Me.tableFoUTFLoaddataorder.InitVars
                End If
            End If
            ' spUpdateUTFOrderIDByTrnID is refreshed like the rest. A wrong-class table here would
            ' leave only the spUTFMatchingProcess field below holding its earlier reference.
            Me.tablespUpdateUTFOrderIDByTrnID = CType(MyBase.Tables("spUpdateUTFOrderIDByTrnID"),spUpdateUTFOrderIDByTrnIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdateUTFOrderIDByTrnID) Is Nothing) Then
                    Me.tablespUpdateUTFOrderIDByTrnID.InitVars
                End If
            End If
            ' This is the final block. Once it completes without an exception, each typed field
            ' refers either to the table currently stored under its key or to Nothing.
            Me.tablespUTFMatchingProcess = CType(MyBase.Tables("spUTFMatchingProcess"),spUTFMatchingProcessDataTable)
            If (initTable = true) Then
                ' When initTable is True, this is the last table-level InitVars call of the pass.
                ' It runs only if spUTFMatchingProcess was found as an
                ' spUTFMatchingProcessDataTable.
                If (Not (Me.tablespUTFMatchingProcess) Is Nothing) Then
                    Me.tablespUTFMatchingProcess.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
