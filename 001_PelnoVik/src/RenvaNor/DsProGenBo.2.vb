Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The short form always asks for column rebinding as well, so it suits any caller that cannot
    ''' tell whether the table objects were replaced. DebuggerNonUserCode lets a debugger with Just
    ''' My Code turned on step over this method instead of into it, and the Boolean overload below
    ''' carries the same attribute. Friend limits both overloads to code in the same assembly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The literal True makes every "initTable = true" test in the overload hold, so each table
        ' the lookup finds also has its own InitVars run. A caller that wants only the table
        ' references moved must call the Boolean overload with False itself.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds every typed table field to the table of the same name now held in MyBase.Tables. The
    ''' container runs this after loading, because loading can replace the table objects the fields
    ''' pointed at. With initTable True, each bound table also rebinds its own column fields. When
    ''' this returns without an exception, every field handled here refers to a table in
    ''' MyBase.Tables or is Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' When no table has this name, the lookup yields Nothing, and CType of Nothing is Nothing,
        ' so the field is cleared without an error. If a table with this name exists but is not of
        ' the typed class, CType throws InvalidCastException. The method then stops, and every
        ' field after the failing line keeps the table it held before this call.
        Me.tableLorvoVexAttributionWrk = CType(MyBase.Tables("LorvoVexAttributionWrk"),LorvoVexAttributionWrkDataTable)
        ' With initTable False, only the table references change. The column fields inside each
        ' table keep whatever they held. Pass True whenever the table objects themselves may be
        ' new, or typed column access will go through columns that are not in the current table.
        If (initTable = true) Then
            ' This guard is needed because a table missing from the set leaves the field Nothing.
            ' Calling InitVars on Nothing would raise NullReferenceException and abort the
            ' rebinding of every table that follows. Callers must still expect the typed property
            ' for a missing table to return Nothing.
            If (Not (Me.tableLorvoVexAttributionWrk) Is Nothing) Then
                ' This runs after the assignment above, so the table that resolves its columns is
                ' the instance now in the set, not the one the field held before.
                Me.tableLorvoVexAttributionWrk.InitVars
            End If
        End If
        ' No block reads another block's field, so the blocks can be reordered freely. Every typed
        ' table field still needs its own block here, however. A field without one keeps its
        ' pre-load table while MyBase.Tables holds the new one, so reads and writes through that
        ' field miss the loaded data.
        Me.tablepGetTotFVByFund = CType(MyBase.Tables("pGetTotFVByFund"),pGetTotFVByFundDataTable)
        ' initTable is passed ByVal, and nothing in the method assigns it. Every block in one call
        ' therefore takes the same branch as the first block did. This flag cannot leave some
        ' tables with rebound columns and others without within a single call.
        If (initTable = true) Then
            ' In VB, Is binds tighter than Not, so this reads as Not (field Is Nothing). It holds
            ' only when the lookup above found a table. The parentheses around the field itself
            ' change nothing.
            If (Not (Me.tablepGetTotFVByFund) Is Nothing) Then
                ' This runs before the next block does its lookup. If it throws,
                ' pGetTotFVByFundByDate and every field after it keep the table they held before
                ' the call, the same state a failed cast leaves behind.
                Me.tablepGetTotFVByFund.InitVars
            End If
        End If
        ' The field is overwritten even when it already held a table with rows. If the set no
        ' longer has this name, those rows stay reachable only through references taken before the
        ' call, not through this field.
        Me.tablepGetTotFVByFundByDate = CType(MyBase.Tables("pGetTotFVByFundByDate"),pGetTotFVByFundByDateDataTable)
        ' The flag is tested again in each block rather than once at the top, so each block is
        ' complete on its own and can be moved or removed without touching its neighbours.
        If (initTable = true) Then
            If (Not (Me.tablepGetTotFVByFundByDate) Is Nothing) Then
                ' Only the instance now in the field is asked to rebind its columns. A table
                ' object the field held before this call gets no InitVars from here, so its column
                ' fields stay as they were.
                Me.tablepGetTotFVByFundByDate.InitVars
            End If
        End If
        ' This key names a table distinct from LorvoVexDailyTrialBalanceMst further down. Each lookup
        ' matches a whole table name, so the two bind independently, and either can be Nothing
        ' while the other is present.
        Me.tableLorvoVexDailyTrialBalanceMstTBCheck = CType(MyBase.Tables("LorvoVexDailyTrialBalanceMstTBCheck"),LorvoVexDailyTrialBalanceMstTBCheckDataTable)
        ' The flag test sits inside each block, not around the whole method. With False, each
        ' field is still reassigned and only the per-table column rebinding is skipped.
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexDailyTrialBalanceMstTBCheck) Is Nothing) Then
                ' This call is made on the TBCheck table alone. LorvoVexDailyTrialBalanceMst gets
                ' its own call, in its own block, much further down.
                Me.tableLorvoVexDailyTrialBalanceMstTBCheck.InitVars
            End If
        End If
        ' Here, as in the blocks around it, the field is "table" plus the key and the cast target
        ' is the key plus "DataTable". Renaming a table means changing all three together. A key
        ' changed on its own still compiles, and then clears the field at run time.
        Me.tableTBCashFlagItem = CType(MyBase.Tables("TBCashFlagItem"),TBCashFlagItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBCashFlagItem) Is Nothing) Then
                Me.tableTBCashFlagItem.InitVars
            End If
        End If
        ' The lookup goes by name, not by position, so the order of tables in MyBase.Tables has no
        ' bearing on which field each one lands in. This block binds the same table whether it was
        ' added to the set first or last.
        Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm = CType(MyBase.Tables("pLorvoVexPositionTrnSelectNetProceedSCMtm"),pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.InitVars
            End If
        End If
        ' A caller that took this typed table before a load keeps the old object after this call,
        ' because only the field changes. Code that caches typed tables across loads must read
        ' them again once this method has run.
        Me.tablepGetTrnTotFVCostByFundByDate = CType(MyBase.Tables("pGetTrnTotFVCostByFundByDate"),pGetTrnTotFVCostByFundByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetTrnTotFVCostByFundByDate) Is Nothing) Then
                Me.tablepGetTrnTotFVCostByFundByDate.InitVars
            End If
        End If
        ' Two keys further down contain MVFCByAssetClass inside a longer name. The lookup matches
        ' whole names, so neither of those tables can land in this field, and this one cannot land
        ' in theirs.
        Me.tablepGetMVFCByAssetClass = CType(MyBase.Tables("pGetMVFCByAssetClass"),pGetMVFCByAssetClassDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetMVFCByAssetClass) Is Nothing) Then
                Me.tablepGetMVFCByAssetClass.InitVars
            End If
        End If
        ' Each block only reads MyBase.Tables and writes its own field, so the method does not
        ' add, remove or rename any table. A table in the set that no block names is left as it
        ' is, and no typed field here reaches it.
        Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(MyBase.Tables("pLorvoVexPositionTrnFundBrokerExp"),pLorvoVexPositionTrnFundBrokerExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnFundBrokerExp) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnFundBrokerExp.InitVars
            End If
        End If
        ' Running the method twice with no change to MyBase.Tables in between assigns this field
        ' the same table object both times, because the lookup on an unchanged collection finds
        ' the same instance.
        Me.tablepLorvoVexPositionTrnComBrokerExp = CType(MyBase.Tables("pLorvoVexPositionTrnComBrokerExp"),pLorvoVexPositionTrnComBrokerExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnComBrokerExp) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnComBrokerExp.InitVars
            End If
        End If
        ' Keys here use several prefix styles, such as sp_, sp, p and pv. To the lookup a prefix
        ' is just the start of the name, so this block treats sp_TaxGainsDisposalByFund like any
        ' other key.
        Me.tablesp_TaxGainsDisposalByFund = CType(MyBase.Tables("sp_TaxGainsDisposalByFund"),sp_TaxGainsDisposalByFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_TaxGainsDisposalByFund) Is Nothing) Then
                Me.tablesp_TaxGainsDisposalByFund.InitVars
            End If
        End If
        ' A table that is present but has zero rows still binds here and still has its InitVars
        ' run. Only a table absent from the set leaves the field Nothing, so code reading
        ' sp_GetFinYearStart must tell an empty result apart from a missing table.
        Me.tablesp_GetFinYearStart = CType(MyBase.Tables("sp_GetFinYearStart"),sp_GetFinYearStartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetFinYearStart) Is Nothing) Then
                Me.tablesp_GetFinYearStart.InitVars
            End If
        End If
        ' CType also accepts an instance of a class that inherits from sp_GetFinYearEndDataTable,
        ' so a derived table stored under this name binds here without error.
        Me.tablesp_GetFinYearEnd = CType(MyBase.Tables("sp_GetFinYearEnd"),sp_GetFinYearEndDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetFinYearEnd) Is Nothing) Then
                Me.tablesp_GetFinYearEnd.InitVars
            End If
        End If
        ' Two later keys, pLorvoVexPositionTranSettMasterDetailSelect and
        ' pLorvoVexPositionSettMasterDetailSelect, end in similar words. All three are separate
        ' tables with separate fields, and rebinding this one does nothing for the other two.
        Me.tablepLorvoVexSettlementMasterDetailSelect = CType(MyBase.Tables("pLorvoVexSettlementMasterDetailSelect"),pLorvoVexSettlementMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexSettlementMasterDetailSelect) Is Nothing) Then
                Me.tablepLorvoVexSettlementMasterDetailSelect.InitVars
            End If
        End If
        ' Traced for a set that holds pLorvoVexPositionTrnLookUp: the lookup returns that table,
        ' the cast succeeds, and with True the guard passes and InitVars runs. For a set without
        ' it, the lookup returns Nothing, the field becomes Nothing, the guard fails, and control
        ' goes straight to the next block.
        Me.tablepLorvoVexPositionTrnLookUp = CType(MyBase.Tables("pLorvoVexPositionTrnLookUp"),pLorvoVexPositionTrnLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnLookUp) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnLookUp.InitVars
            End If
        End If
        ' Every call repeats all the lookups, this one included, even when a load changed only one
        ' table. Nothing in this method rebinds a single named table on request.
        Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGetRetainProfit"),pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.InitVars
            End If
        End If
        ' The v_ and pv_ prefixes are part of the stored table names and must stay in the lookup
        ' key. A key that no longer matches the name in the set silently clears the field instead
        ' of failing.
        Me.tablev_LorvoVexDailyTBMst = CType(MyBase.Tables("v_LorvoVexDailyTBMst"),v_LorvoVexDailyTBMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_LorvoVexDailyTBMst) Is Nothing) Then
                Me.tablev_LorvoVexDailyTBMst.InitVars
            End If
        End If
        ' Keys that share a stem are not grouped. This one sits next to its EndOfYearRollover
        ' sibling, while other LorvoVexDailyTrialBalanceMst keys are spread through the method.
        ' Searching for the key string is the dependable way to find a table's block.
        Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(MyBase.Tables("pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"),pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL) Is Nothing) Then
                Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.InitVars
            End If
        End If
        ' The field's old value is neither read nor compared first. When the set still holds the
        ' same table, the field is simply assigned that same object again.
        Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(MyBase.Tables("pv_LorvoVexDailyTBMstEndOfYearRollover"),pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover) Is Nothing) Then
                Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.InitVars
            End If
        End If
        ' The method takes no lock. If another thread adds, removes or replaces tables in
        ' MyBase.Tables while it runs, some fields can end up bound to tables from before that
        ' change and others to tables from after it.
        Me.tableBoAAACPExpoHst = CType(MyBase.Tables("BoAAACPExpoHst"),BoAAACPExpoHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAACPExpoHst) Is Nothing) Then
                Me.tableBoAAACPExpoHst.InitVars
            End If
        End If
        ' BoAAACPExpoMst and BoAAACPExpoHst above differ only in their last three letters and are
        ' bound one after the other. Rows in one table cannot be reached through the other's
        ' field.
        Me.tableBoAAACPExpoMst = CType(MyBase.Tables("BoAAACPExpoMst"),BoAAACPExpoMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAACPExpoMst) Is Nothing) Then
                Me.tableBoAAACPExpoMst.InitVars
            End If
        End If
        ' sp_GenAccountMovement, sp_AccMovementDtl on the next block and sp_AccountMovement
        ' further down are three distinct keys. Sharing words does not make one key match another
        ' table, because each lookup needs the exact name.
        Me.tablesp_GenAccountMovement = CType(MyBase.Tables("sp_GenAccountMovement"),sp_GenAccountMovementDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenAccountMovement) Is Nothing) Then
                Me.tablesp_GenAccountMovement.InitVars
            End If
        End If
        Me.tablesp_AccMovementDtl = CType(MyBase.Tables("sp_AccMovementDtl"),sp_AccMovementDtlDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccMovementDtl) Is Nothing) Then
                Me.tablesp_AccMovementDtl.InitVars
            End If
        End If
        ' pLorvoVexDailyTrialBalanceMstSelectByCashFlag has a companion ending in MC further down.
        ' The two bind independently, so code that reads both must check each one for Nothing on
        ' its own.
        Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlag"),pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag.InitVars
            End If
        End If
        ' Three keys in this method end in similar roll wording: this one,
        ' pLorvoVexDailyTrialBalanceMstEOYRolling and pv_LorvoVexDailyTBMstEndOfYearRollover. Each
        ' maps to its own field, and none stands in for another when its table is missing.
        Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"),pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.InitVars
            End If
        End If
        Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj = CType(MyBase.Tables("pLorvoVexSettlementTrnSelectTotRoundingAdj"),pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj) Is Nothing) Then
                ' InitVars is called here without parentheses, which VB allows for a call with no
                ' arguments. The call is made for its effect on the table, and no result is used
                ' by this method.
                Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.InitVars
            End If
        End If
        ' The assignment goes through Me, so each DsProGenBo instance binds its own fields from
        ' its own Tables collection. Calling this method on one instance leaves another instance's
        ' fields as they are.
        Me.tablepLorvoVexPositionMstHstSelectActiveFundList = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectActiveFundList"),pLorvoVexPositionMstHstSelectActiveFundListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectActiveFundList) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectActiveFundList.InitVars
            End If
        End If
        ' pLorvoVexManualJournalTrnSelectExpImp and LorvoVexManualJournalTrn further down are
        ' separate keys. Binding this select-style table fills nothing in the plain
        ' ManualJournalTrn field, and the reverse holds too.
        Me.tablepLorvoVexManualJournalTrnSelectExpImp = CType(MyBase.Tables("pLorvoVexManualJournalTrnSelectExpImp"),pLorvoVexManualJournalTrnSelectExpImpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexManualJournalTrnSelectExpImp) Is Nothing) Then
                Me.tablepLorvoVexManualJournalTrnSelectExpImp.InitVars
            End If
        End If
        Me.tablepGetLimitPercentage = CType(MyBase.Tables("pGetLimitPercentage"),pGetLimitPercentageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetLimitPercentage) Is Nothing) Then
                Me.tablepGetLimitPercentage.InitVars
            End If
        End If
        ' pLorvoVexDailyTrialBalanceMstGenerateTB and the hyphenated
        ' SELDALIX-GenerateEODTrialBalance key near the end contain similar words. Each is looked
        ' up by its full name, so neither block can pick up the other's table.
        Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGenerateTB"),pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.InitVars
            End If
        End If
        ' pLorvoVexSettlementTrnSelectSumGains and pLorvoVexPositionTrnSelectSumGains on the next
        ' block share their ending. The two fields are set one after the other but from separate
        ' lookups, so one can be Nothing while the other holds a table.
        Me.tablepLorvoVexSettlementTrnSelectSumGains = CType(MyBase.Tables("pLorvoVexSettlementTrnSelectSumGains"),pLorvoVexSettlementTrnSelectSumGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexSettlementTrnSelectSumGains) Is Nothing) Then
                Me.tablepLorvoVexSettlementTrnSelectSumGains.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionTrnSelectSumGains = CType(MyBase.Tables("pLorvoVexPositionTrnSelectSumGains"),pLorvoVexPositionTrnSelectSumGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnSelectSumGains) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnSelectSumGains.InitVars
            End If
        End If
        ' The digit inside this key is an ordinary part of the name. The string must match the
        ' stored table name character for character, because the compiler cannot check a string
        ' against the set's tables.
        Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID"),pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.InitVars
            End If
        End If
        Me.tablesp_SYSAccCheckingTool = CType(MyBase.Tables("sp_SYSAccCheckingTool"),sp_SYSAccCheckingToolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SYSAccCheckingTool) Is Nothing) Then
                Me.tablesp_SYSAccCheckingTool.InitVars
            End If
        End If
        Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstEOYRolling"),pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling.InitVars
            End If
        End If
        Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID = CType(MyBase.Tables("pLorvoVexSettlementTrnUpdateBnkAmtBySettleID"),pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID) Is Nothing) Then
                Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID.InitVars
            End If
        End If
        ' The key must stay identical to the stored table name, letter for letter, even where it
        ' reads unusually. Editing only the string clears this field, and editing the field and
        ' class names as well needs a matching change to the stored name.
        Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"),pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.InitVars
            End If
        End If
        ' Several keys contain Check, among them this one, pPriceChangeCheck, CheckRecordCount,
        ' sp_BoHoldingCheck and sp_CheckPendingSettlement. This method only binds them and does
        ' not look at any of their rows.
        Me.tablepLorvoVexPositionTrnCheckTran = CType(MyBase.Tables("pLorvoVexPositionTrnCheckTran"),pLorvoVexPositionTrnCheckTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnCheckTran) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnCheckTran.InitVars
            End If
        End If
        Me.tablesp_CheckInvalidTran_PriceThresHold = CType(MyBase.Tables("sp_CheckInvalidTran_PriceThresHold"),sp_CheckInvalidTran_PriceThresHoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CheckInvalidTran_PriceThresHold) Is Nothing) Then
                Me.tablesp_CheckInvalidTran_PriceThresHold.InitVars
            End If
        End If
        ' This key belongs to a family that differs only in the word before Holding, with Bid,
        ' Eqt, Cash and Bnd versions elsewhere in the method. When a slip in that one word names
        ' another table that exists, the cast throws instead of clearing the field.
        Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetDerHoldingSelect"),pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InitVars
            End If
        End If
        Me.tablepPriceChangeCheck = CType(MyBase.Tables("pPriceChangeCheck"),pPriceChangeCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepPriceChangeCheck) Is Nothing) Then
                Me.tablepPriceChangeCheck.InitVars
            End If
        End If
        Me.tablesp_GetRebateAmtList = CType(MyBase.Tables("sp_GetRebateAmtList"),sp_GetRebateAmtListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetRebateAmtList) Is Nothing) Then
                Me.tablesp_GetRebateAmtList.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBidHoldingSelect"),pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.InitVars
            End If
        End If
        ' sp_EodPriceCheck is followed by variants ending in BND, DCF, IRS, DLN and UTF, scattered
        ' through the method. The short key matches only the table named exactly sp_EodPriceCheck,
        ' so it does not gather the variants' rows.
        Me.tablesp_EodPriceCheck = CType(MyBase.Tables("sp_EodPriceCheck"),sp_EodPriceCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheck) Is Nothing) Then
                Me.tablesp_EodPriceCheck.InitVars
            End If
        End If
        ' Three keys end in BND: this one, sp_EodLCDCheckBND and sp_EodPYTMCheckBND. Sharing a
        ' suffix does not link them, and each block binds just one of them.
        Me.tablesp_EodPriceCheckBND = CType(MyBase.Tables("sp_EodPriceCheckBND"),sp_EodPriceCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckBND) Is Nothing) Then
                Me.tablesp_EodPriceCheckBND.InitVars
            End If
        End If
        ' Because the key ends in Data, the typed class name ends in DataDataTable. The doubled
        ' word comes from appending DataTable to the key and follows the same pattern as every
        ' other block.
        Me.tablepLorvoVexPositionMstHstSelectPerfAttrData = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectPerfAttrData"),pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectPerfAttrData) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionMstHstSelectBndSPMat = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectBndSPMat"),pLorvoVexPositionMstHstSelectBndSPMatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectBndSPMat) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectBndSPMat.InitVars
            End If
        End If
        ' This key and the pvLorvoVexPositionMstHstGetBndHoldingSelect key further down name two
        ' separate tables with separate typed classes. A key must not be altered to match the
        ' other, or the CType on that line throws.
        Me.tablepvLorvoVexPositionMstHstGetBNDHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBNDHolding"),pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetBNDHolding) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InitVars
            End If
        End If
        ' pLorvoVexPositionMstHstSelectMVFCByAssetClassDetail and the MCDetail key further down
        ' differ by two letters. The two are bound separately, so a load that brings only one
        ' leaves the other field Nothing.
        Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassDetail"),pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetEqtHoldingSelect"),pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InitVars
            End If
        End If
        ' This key is the start of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund
        ' further down. The lookup needs the whole name to match, so the longer table cannot land
        ' in this field.
        Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock"),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetCashHoldingSelect"),pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionMstHstSelectCurCorp = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectCurCorp"),pLorvoVexPositionMstHstSelectCurCorpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectCurCorp) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectCurCorp.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock"),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.InitVars
            End If
        End If
        Me.tableCheckRecordCount = CType(MyBase.Tables("CheckRecordCount"),CheckRecordCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckRecordCount) Is Nothing) Then
                Me.tableCheckRecordCount.InitVars
            End If
        End If
        ' LorvoVexSettlementTrn, bound further down, appears inside this key. The two are still
        ' separate tables, and binding this one does not bind the other.
        Me.tablev_LorvoVexSettlementTrnReversal = CType(MyBase.Tables("v_LorvoVexSettlementTrnReversal"),v_LorvoVexSettlementTrnReversalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_LorvoVexSettlementTrnReversal) Is Nothing) Then
                Me.tablev_LorvoVexSettlementTrnReversal.InitVars
            End If
        End If
        ' This key writes ByStock with a capital B, while the Bond and IRS keys above write
        ' byStock. Keep each key as it is written, rather than copying the spelling from one to
        ' another.
        Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock"),pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.InitVars
            End If
        End If
        ' sp_EodExchangeCheck, further down, is this key without its DCI suffix. The two bind to
        ' different fields and are not interchangeable.
        Me.tablesp_EodExchangeCheckDCI = CType(MyBase.Tables("sp_EodExchangeCheckDCI"),sp_EodExchangeCheckDCIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodExchangeCheckDCI) Is Nothing) Then
                Me.tablesp_EodExchangeCheckDCI.InitVars
            End If
        End If
        Me.tablesp_EodLCDCheckBND = CType(MyBase.Tables("sp_EodLCDCheckBND"),sp_EodLCDCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodLCDCheckBND) Is Nothing) Then
                Me.tablesp_EodLCDCheckBND.InitVars
            End If
        End If
        Me.tablesp_EodPYTMCheckBND = CType(MyBase.Tables("sp_EodPYTMCheckBND"),sp_EodPYTMCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPYTMCheckBND) Is Nothing) Then
                Me.tablesp_EodPYTMCheckBND.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckDCF = CType(MyBase.Tables("sp_EodPriceCheckDCF"),sp_EodPriceCheckDCFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckDCF) Is Nothing) Then
                Me.tablesp_EodPriceCheckDCF.InitVars
            End If
        End If
        ' pvLorvoVexPositionMstHstGetDCIHoldingForMaturity and the FWD version further down differ
        ' in a single word. Code that handles both must check each field for Nothing, because a
        ' load can bring one and not the other.
        Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckIRS = CType(MyBase.Tables("sp_EodPriceCheckIRS"),sp_EodPriceCheckIRSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckIRS) Is Nothing) Then
                Me.tablesp_EodPriceCheckIRS.InitVars
            End If
        End If
        Me.tablesp_EodZeroPriceCheckPDT = CType(MyBase.Tables("sp_EodZeroPriceCheckPDT"),sp_EodZeroPriceCheckPDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodZeroPriceCheckPDT) Is Nothing) Then
                Me.tablesp_EodZeroPriceCheckPDT.InitVars
            End If
        End If
        ' LorvoVexMasterExtHst and LorvoVexMasterExt further down are looked up by whole name. One name
        ' being a prefix of the other has no effect on which table each field binds to.
        Me.tableLorvoVexMasterExtHst = CType(MyBase.Tables("LorvoVexMasterExtHst"),LorvoVexMasterExtHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexMasterExtHst) Is Nothing) Then
                Me.tableLorvoVexMasterExtHst.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstExtHst = CType(MyBase.Tables("pvLorvoVexPositionMstExtHst"),pvLorvoVexPositionMstExtHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstExtHst) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstExtHst.InitVars
            End If
        End If
        Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(MyBase.Tables("pvLorvoVexDailyTrialBalanceMstGetGST"),pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexDailyTrialBalanceMstGetGST) Is Nothing) Then
                Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.InitVars
            End If
        End If
        ' This key and pvLorvoVexPositionMstHstGetEqtHoldingSelect above share the stem up to Eqt.
        ' They are distinct names with distinct typed classes.
        Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetEqtImpairmentHolding"),pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionTranSettMasterDetailSelect = CType(MyBase.Tables("pLorvoVexPositionTranSettMasterDetailSelect"),pLorvoVexPositionTranSettMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTranSettMasterDetailSelect) Is Nothing) Then
                Me.tablepLorvoVexPositionTranSettMasterDetailSelect.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionSettMasterDetailSelect = CType(MyBase.Tables("pLorvoVexPositionSettMasterDetailSelect"),pLorvoVexPositionSettMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionSettMasterDetailSelect) Is Nothing) Then
                Me.tablepLorvoVexPositionSettMasterDetailSelect.InitVars
            End If
        End If
        Me.tablesp_EodExchangeCheck = CType(MyBase.Tables("sp_EodExchangeCheck"),sp_EodExchangeCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodExchangeCheck) Is Nothing) Then
                Me.tablesp_EodExchangeCheck.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentUTFHolding"),pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.InitVars
            End If
        End If
        ' A key beginning with sp_Update, like this one, sp_UpdateStockCode and
        ' spUpdateTrnDefLCDNCDMatDate, is only a table name to this method. Binding it reads
        ' MyBase.Tables and writes this field, and nothing here runs anything against a data
        ' source.
        Me.tablesp_UpdateAccType = CType(MyBase.Tables("sp_UpdateAccType"),sp_UpdateAccTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateAccType) Is Nothing) Then
                Me.tablesp_UpdateAccType.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckDLN = CType(MyBase.Tables("sp_EodPriceCheckDLN"),sp_EodPriceCheckDLNDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckDLN) Is Nothing) Then
                Me.tablesp_EodPriceCheckDLN.InitVars
            End If
        End If
        ' The underscores inside this key are part of the stored name. Unlike the hyphenated key
        ' near the end, no character had to change to form the field or class name.
        Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL = CType(MyBase.Tables("LorvoVexPositionTrn_CPListByTradeDate_EQTSBL"),LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL) Is Nothing) Then
                Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.InitVars
            End If
        End If
        Me.tablesp_UpdateStockCode = CType(MyBase.Tables("sp_UpdateStockCode"),sp_UpdateStockCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateStockCode) Is Nothing) Then
                Me.tablesp_UpdateStockCode.InitVars
            End If
        End If
        ' LorvoVexCashFXAvgCostHst and spGenCashFXAvgCost on the next block share CashFXAvgCost,
        ' but they are bound separately. A load that brings one does not fill the other.
        Me.tableLorvoVexCashFXAvgCostHst = CType(MyBase.Tables("LorvoVexCashFXAvgCostHst"),LorvoVexCashFXAvgCostHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexCashFXAvgCostHst) Is Nothing) Then
                Me.tableLorvoVexCashFXAvgCostHst.InitVars
            End If
        End If
        Me.tablespGenCashFXAvgCost = CType(MyBase.Tables("spGenCashFXAvgCost"),spGenCashFXAvgCostDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenCashFXAvgCost) Is Nothing) Then
                Me.tablespGenCashFXAvgCost.InitVars
            End If
        End If
        Me.tablespGetPortHoldingMatch = CType(MyBase.Tables("spGetPortHoldingMatch"),spGetPortHoldingMatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetPortHoldingMatch) Is Nothing) Then
                Me.tablespGetPortHoldingMatch.InitVars
            End If
        End If
        Me.tableLorvoVexManualJournalTrn = CType(MyBase.Tables("LorvoVexManualJournalTrn"),LorvoVexManualJournalTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexManualJournalTrn) Is Nothing) Then
                Me.tableLorvoVexManualJournalTrn.InitVars
            End If
        End If
        Me.tableLorvoVexSettlementTrn = CType(MyBase.Tables("LorvoVexSettlementTrn"),LorvoVexSettlementTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexSettlementTrn) Is Nothing) Then
                Me.tableLorvoVexSettlementTrn.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail"),pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.InitVars
            End If
        End If
        Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC"),pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC) Is Nothing) Then
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC.InitVars
            End If
        End If
        Me.tablesp_EodCurveCheckDCF = CType(MyBase.Tables("sp_EodCurveCheckDCF"),sp_EodCurveCheckDCFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodCurveCheckDCF) Is Nothing) Then
                Me.tablesp_EodCurveCheckDCF.InitVars
            End If
        End If
        ' The view-style table and its base table LorvoVexPositionTrn are bound independently. A load
        ' that brings only one of them leaves the other field Nothing, not empty.
        Me.tablev_LorvoVexPositionTrn = CType(MyBase.Tables("v_LorvoVexPositionTrn"),v_LorvoVexPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_LorvoVexPositionTrn) Is Nothing) Then
                Me.tablev_LorvoVexPositionTrn.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionTrnGetTrnMstExt = CType(MyBase.Tables("pvLorvoVexPositionTrnGetTrnMstExt"),pvLorvoVexPositionTrnGetTrnMstExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionTrnGetTrnMstExt) Is Nothing) Then
                Me.tablepvLorvoVexPositionTrnGetTrnMstExt.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBndHoldingSelect"),pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InitVars
            End If
        End If
        Me.tablepLorvoVexSettTran = CType(MyBase.Tables("pLorvoVexSettTran"),pLorvoVexSettTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexSettTran) Is Nothing) Then
                Me.tablepLorvoVexSettTran.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMstNProdDetail"),pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InitVars
            End If
        End If
        ' A key this long is checked only at run time. A typo anywhere in the string compiles
        ' without complaint and shows up as a field that stays Nothing after each load.
        Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo = CType(MyBase.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo"),aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.InitVars
            End If
        End If
        Me.tablespTransferFXGains = CType(MyBase.Tables("spTransferFXGains"),spTransferFXGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespTransferFXGains) Is Nothing) Then
                Me.tablespTransferFXGains.InitVars
            End If
        End If
        ' BoAAAPHMTrn, BoAAAPHMExcelCol on the next block and BoAAAPHMTempTrn further down share a
        ' prefix. Each is bound on its own, and the Temp table's rows cannot be reached through
        ' this field.
        Me.tableBoAAAPHMTrn = CType(MyBase.Tables("BoAAAPHMTrn"),BoAAAPHMTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMTrn) Is Nothing) Then
                Me.tableBoAAAPHMTrn.InitVars
            End If
        End If
        Me.tableBoAAAPHMExcelCol = CType(MyBase.Tables("BoAAAPHMExcelCol"),BoAAAPHMExcelColDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMExcelCol) Is Nothing) Then
                Me.tableBoAAAPHMExcelCol.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund"),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.InitVars
            End If
        End If
        Me.tablev_LorvoVexPositionMstHst = CType(MyBase.Tables("v_LorvoVexPositionMstHst"),v_LorvoVexPositionMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_LorvoVexPositionMstHst) Is Nothing) Then
                Me.tablev_LorvoVexPositionMstHst.InitVars
            End If
        End If
        ' spRollByProduct, spRollTB and spRollPendingList are spread across the method. Changing
        ' one of these keys affects only its own block.
        Me.tablespRollByProduct = CType(MyBase.Tables("spRollByProduct"),spRollByProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollByProduct) Is Nothing) Then
                Me.tablespRollByProduct.InitVars
            End If
        End If
        Me.tablespUpdateMstByEventID = CType(MyBase.Tables("spUpdateMstByEventID"),spUpdateMstByEventIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateMstByEventID) Is Nothing) Then
                Me.tablespUpdateMstByEventID.InitVars
            End If
        End If
        ' LorvoVexNavTwrrHst, bound further down, is contained in this key after the leading p.
        ' The two are separate tables, so this field holds the suffixed table only.
        Me.tablepLorvoVexNavTwrrHst_BloombergAIM = CType(MyBase.Tables("pLorvoVexNavTwrrHst_BloombergAIM"),pLorvoVexNavTwrrHst_BloombergAIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexNavTwrrHst_BloombergAIM) Is Nothing) Then
                Me.tablepLorvoVexNavTwrrHst_BloombergAIM.InitVars
            End If
        End If
        Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity = CType(MyBase.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity"),spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity) Is Nothing) Then
                Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InitVars
            End If
        End If
        Me.tablesp_GetBloombergIntegrationPosition = CType(MyBase.Tables("sp_GetBloombergIntegrationPosition"),sp_GetBloombergIntegrationPositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetBloombergIntegrationPosition) Is Nothing) Then
                Me.tablesp_GetBloombergIntegrationPosition.InitVars
            End If
        End If
        Me.tablesp_GetMstDistinctByFundStockMasterID = CType(MyBase.Tables("sp_GetMstDistinctByFundStockMasterID"),sp_GetMstDistinctByFundStockMasterIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMstDistinctByFundStockMasterID) Is Nothing) Then
                Me.tablesp_GetMstDistinctByFundStockMasterID.InitVars
            End If
        End If
        Me.tablesp_EodValMethod_Main = CType(MyBase.Tables("sp_EodValMethod_Main"),sp_EodValMethod_MainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodValMethod_Main) Is Nothing) Then
                Me.tablesp_EodValMethod_Main.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(MyBase.Tables("pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID"),pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID) Is Nothing) Then
                Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.InitVars
            End If
        End If
        ' This is the plain LorvoVexDailyTrialBalanceMst key. The TBCheck table and the many
        ' pLorvoVexDailyTrialBalanceMst keys above are separate tables, so none of them is rebound
        ' or cleared by what happens here.
        Me.tableLorvoVexDailyTrialBalanceMst = CType(MyBase.Tables("LorvoVexDailyTrialBalanceMst"),LorvoVexDailyTrialBalanceMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexDailyTrialBalanceMst) Is Nothing) Then
                Me.tableLorvoVexDailyTrialBalanceMst.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"),pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal) Is Nothing) Then
                Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.InitVars
            End If
        End If
        ' spFOAAATrnProcess and spFOAAATrnProcessMJ further down differ only by the MJ suffix. The
        ' longer table cannot bind here, and this one cannot bind there.
        Me.tablespFOAAATrnProcess = CType(MyBase.Tables("spFOAAATrnProcess"),spFOAAATrnProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnProcess) Is Nothing) Then
                Me.tablespFOAAATrnProcess.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(MyBase.Tables("pvLorvoVexPositionTrnGetFWDTrnList"),pvLorvoVexPositionTrnGetFWDTrnListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionTrnGetFWDTrnList) Is Nothing) Then
                Me.tablepvLorvoVexPositionTrnGetFWDTrnList.InitVars
            End If
        End If
        Me.tablespFOAAATrnProcessMJ = CType(MyBase.Tables("spFOAAATrnProcessMJ"),spFOAAATrnProcessMJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnProcessMJ) Is Nothing) Then
                Me.tablespFOAAATrnProcessMJ.InitVars
            End If
        End If
        Me.tablespXenosFWDMaturityRecon = CType(MyBase.Tables("spXenosFWDMaturityRecon"),spXenosFWDMaturityReconDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespXenosFWDMaturityRecon) Is Nothing) Then
                Me.tablespXenosFWDMaturityRecon.InitVars
            End If
        End If
        Me.tableBoAAAPHMTempTrn = CType(MyBase.Tables("BoAAAPHMTempTrn"),BoAAAPHMTempTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMTempTrn) Is Nothing) Then
                Me.tableBoAAAPHMTempTrn.InitVars
            End If
        End If
        Me.tableLorvoVexNavTwrrHst = CType(MyBase.Tables("LorvoVexNavTwrrHst"),LorvoVexNavTwrrHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexNavTwrrHst) Is Nothing) Then
                Me.tableLorvoVexNavTwrrHst.InitVars
            End If
        End If
        Me.tablespUpdateTrnDefLCDNCDMatDate = CType(MyBase.Tables("spUpdateTrnDefLCDNCDMatDate"),spUpdateTrnDefLCDNCDMatDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateTrnDefLCDNCDMatDate) Is Nothing) Then
                Me.tablespUpdateTrnDefLCDNCDMatDate.InitVars
            End If
        End If
        Me.tablesp_BoHoldingCheck = CType(MyBase.Tables("sp_BoHoldingCheck"),sp_BoHoldingCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoHoldingCheck) Is Nothing) Then
                Me.tablesp_BoHoldingCheck.InitVars
            End If
        End If
        Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(MyBase.Tables("pv_LorvoVexPositionTrnSelectUnSettleTrn"),pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn) Is Nothing) Then
                Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.InitVars
            End If
        End If
        ' spFOAAATrnBatchProcessEQTAvg and spFOAAATrnBatchProcessCSH further down share everything
        ' up to their suffix. Each has its own block, lookup and typed class.
        Me.tablespFOAAATrnBatchProcessEQTAvg = CType(MyBase.Tables("spFOAAATrnBatchProcessEQTAvg"),spFOAAATrnBatchProcessEQTAvgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnBatchProcessEQTAvg) Is Nothing) Then
                Me.tablespFOAAATrnBatchProcessEQTAvg.InitVars
            End If
        End If
        ' sp_BBG_ZALRORENTranCsh, sp_BBG_ZALRORENTranBndEqtCis and sp_BBG_ZALRORENTranCis are
        ' three keys with a common stem. Each binds on its own, so any subset of the three can be
        ' Nothing after a load.
        Me.tablesp_BBG_ZALRORENTranCsh = CType(MyBase.Tables("sp_BBG_ZALRORENTranCsh"),sp_BBG_ZALRORENTranCshDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_ZALRORENTranCsh) Is Nothing) Then
                Me.tablesp_BBG_ZALRORENTranCsh.InitVars
            End If
        End If
        ' sp_CYSATIX_DailyPosition and sp_RENNOTIA_DailyTransaction on the next block are bound
        ' one after the other, but from separate keys. Either one can be Nothing without affecting
        ' the other.
        Me.tablesp_CYSATIX_DailyPosition = CType(MyBase.Tables("sp_CYSATIX_DailyPosition"),sp_CYSATIX_DailyPositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CYSATIX_DailyPosition) Is Nothing) Then
                Me.tablesp_CYSATIX_DailyPosition.InitVars
            End If
        End If
        Me.tablesp_RENNOTIA_DailyTransaction = CType(MyBase.Tables("sp_RENNOTIA_DailyTransaction"),sp_RENNOTIA_DailyTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RENNOTIA_DailyTransaction) Is Nothing) Then
                Me.tablesp_RENNOTIA_DailyTransaction.InitVars
            End If
        End If
        Me.tablesp_BBG_ZALRORENTranBndEqtCis = CType(MyBase.Tables("sp_BBG_ZALRORENTranBndEqtCis"),sp_BBG_ZALRORENTranBndEqtCisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_ZALRORENTranBndEqtCis) Is Nothing) Then
                Me.tablesp_BBG_ZALRORENTranBndEqtCis.InitVars
            End If
        End If
        Me.tablesp_BBG_ZALRORENTranCis = CType(MyBase.Tables("sp_BBG_ZALRORENTranCis"),sp_BBG_ZALRORENTranCisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_ZALRORENTranCis) Is Nothing) Then
                Me.tablesp_BBG_ZALRORENTranCis.InitVars
            End If
        End If
        ' The stored table name begins with an underscore, and the field name is formed by
        ' appending it to "table". The lookup key must keep the leading underscore, or the field
        ' is cleared.
        Me.table_RadarAuditTrn = CType(MyBase.Tables("_RadarAuditTrn"),_RadarAuditTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.table_RadarAuditTrn) Is Nothing) Then
                Me.table_RadarAuditTrn.InitVars
            End If
        End If
        Me.tablespRollTB = CType(MyBase.Tables("spRollTB"),spRollTBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollTB) Is Nothing) Then
                Me.tablespRollTB.InitVars
            End If
        End If
        Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(MyBase.Tables("sp_UpdateRatingStageFrmBPAMStatic"),sp_UpdateRatingStageFrmBPAMStaticDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateRatingStageFrmBPAMStatic) Is Nothing) Then
                Me.tablesp_UpdateRatingStageFrmBPAMStatic.InitVars
            End If
        End If
        Me.tablesp_UpdateBNDStagePdfHst = CType(MyBase.Tables("sp_UpdateBNDStagePdfHst"),sp_UpdateBNDStagePdfHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateBNDStagePdfHst) Is Nothing) Then
                Me.tablesp_UpdateBNDStagePdfHst.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentGENHolding"),pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckUTF = CType(MyBase.Tables("sp_EodPriceCheckUTF"),sp_EodPriceCheckUTFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckUTF) Is Nothing) Then
                Me.tablesp_EodPriceCheckUTF.InitVars
            End If
        End If
        ' sp_ClientViewTrans, sp_ClientViewListing and sp_AccountViewListing further down share
        ' wording. The method binds each from its own key and copies no rows between them.
        Me.tablesp_ClientViewTrans = CType(MyBase.Tables("sp_ClientViewTrans"),sp_ClientViewTransDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_ClientViewTrans) Is Nothing) Then
                Me.tablesp_ClientViewTrans.InitVars
            End If
        End If
        Me.tableaaServiceView = CType(MyBase.Tables("aaServiceView"),aaServiceViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaServiceView) Is Nothing) Then
                Me.tableaaServiceView.InitVars
            End If
        End If
        ' Binding the base LorvoVexPositionTrn table moves only this field. The method copies no
        ' rows between tables, so the pLorvoVexPositionTrn keys elsewhere each need their own
        ' table present in the set.
        Me.tableLorvoVexPositionTrn = CType(MyBase.Tables("LorvoVexPositionTrn"),LorvoVexPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexPositionTrn) Is Nothing) Then
                Me.tableLorvoVexPositionTrn.InitVars
            End If
        End If
        Me.tableLorvoVexPositionMstHst = CType(MyBase.Tables("LorvoVexPositionMstHst"),LorvoVexPositionMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexPositionMstHst) Is Nothing) Then
                Me.tableLorvoVexPositionMstHst.InitVars
            End If
        End If
        Me.tablepGetCurrentEquityHoldingByFIFO = CType(MyBase.Tables("pGetCurrentEquityHoldingByFIFO"),pGetCurrentEquityHoldingByFIFODataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetCurrentEquityHoldingByFIFO) Is Nothing) Then
                Me.tablepGetCurrentEquityHoldingByFIFO.InitVars
            End If
        End If
        Me.tablesp_AccountMovement = CType(MyBase.Tables("sp_AccountMovement"),sp_AccountMovementDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccountMovement) Is Nothing) Then
                Me.tablesp_AccountMovement.InitVars
            End If
        End If
        Me.tablesp_AccountViewListing = CType(MyBase.Tables("sp_AccountViewListing"),sp_AccountViewListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccountViewListing) Is Nothing) Then
                Me.tablesp_AccountViewListing.InitVars
            End If
        End If
        Me.tablesp_ClientViewListing = CType(MyBase.Tables("sp_ClientViewListing"),sp_ClientViewListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_ClientViewListing) Is Nothing) Then
                Me.tablesp_ClientViewListing.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionTrnCountTranByVoucherID = CType(MyBase.Tables("pLorvoVexPositionTrnCountTranByVoucherID"),pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnCountTranByVoucherID) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnCountTranByVoucherID.InitVars
            End If
        End If
        ' This key has no underscore between SELDALIX and Generate, unlike the SELDALIX_ keys near
        ' the end. Each key is kept exactly as written, and the two spellings refer to different
        ' tables.
        Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding = CType(MyBase.Tables("sp_SELDALIXGenerateTrnClientAvailableHolding"),sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding) Is Nothing) Then
                Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.InitVars
            End If
        End If
        Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD = CType(MyBase.Tables("sp_SELDALIXGenerateTrnClientHoldingEOD"),sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD) Is Nothing) Then
                Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.InitVars
            End If
        End If
        Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate = CType(MyBase.Tables("sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate"),sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate) Is Nothing) Then
                Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate.InitVars
            End If
        End If
        ' FENNODEX_AIMS_NAV, FENNODEX_AIMS_TSCF on the next block and FENNODEX_AIMS_CAVC further
        ' on share a prefix, with other blocks in between. Each is bound independently of the
        ' others.
        Me.tableFENNODEX_AIMS_NAV = CType(MyBase.Tables("FENNODEX_AIMS_NAV"),FENNODEX_AIMS_NAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFENNODEX_AIMS_NAV) Is Nothing) Then
                Me.tableFENNODEX_AIMS_NAV.InitVars
            End If
        End If
        Me.tableFENNODEX_AIMS_TSCF = CType(MyBase.Tables("FENNODEX_AIMS_TSCF"),FENNODEX_AIMS_TSCFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFENNODEX_AIMS_TSCF) Is Nothing) Then
                Me.tableFENNODEX_AIMS_TSCF.InitVars
            End If
        End If
        Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(MyBase.Tables("SELDALIX_GetWrapFeeJournalEntries"),SELDALIX_GetWrapFeeJournalEntriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GetWrapFeeJournalEntries) Is Nothing) Then
                Me.tableSELDALIX_GetWrapFeeJournalEntries.InitVars
            End If
        End If
        ' SELDALIX_GetCNDNJournalEntries is the start of the _BankInterest key on the next block.
        ' The lookup requires the full name, so this field holds only the shorter table.
        Me.tableSELDALIX_GetCNDNJournalEntries = CType(MyBase.Tables("SELDALIX_GetCNDNJournalEntries"),SELDALIX_GetCNDNJournalEntriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GetCNDNJournalEntries) Is Nothing) Then
                Me.tableSELDALIX_GetCNDNJournalEntries.InitVars
            End If
        End If
        Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest = CType(MyBase.Tables("SELDALIX_GetCNDNJournalEntries_BankInterest"),SELDALIX_GetCNDNJournalEntries_BankInterestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest) Is Nothing) Then
                Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.InitVars
            End If
        End If
        Me.tableFENNODEX_AIMS_CAVC = CType(MyBase.Tables("FENNODEX_AIMS_CAVC"),FENNODEX_AIMS_CAVCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFENNODEX_AIMS_CAVC) Is Nothing) Then
                Me.tableFENNODEX_AIMS_CAVC.InitVars
            End If
        End If
        Me.tablespRollPendingList = CType(MyBase.Tables("spRollPendingList"),spRollPendingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollPendingList) Is Nothing) Then
                Me.tablespRollPendingList.InitVars
            End If
        End If
        Me.tableLorvoVexMasterExt = CType(MyBase.Tables("LorvoVexMasterExt"),LorvoVexMasterExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexMasterExt) Is Nothing) Then
                Me.tableLorvoVexMasterExt.InitVars
            End If
        End If
        Me.tablespFOAAATrnBatchProcessCSH = CType(MyBase.Tables("spFOAAATrnBatchProcessCSH"),spFOAAATrnBatchProcessCSHDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnBatchProcessCSH) Is Nothing) Then
                Me.tablespFOAAATrnBatchProcessCSH.InitVars
            End If
        End If
        Me.tablesp_CheckPendingSettlement = CType(MyBase.Tables("sp_CheckPendingSettlement"),sp_CheckPendingSettlementDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CheckPendingSettlement) Is Nothing) Then
                Me.tablesp_CheckPendingSettlement.InitVars
            End If
        End If
        ' The stored table name contains a hyphen, which cannot appear in an identifier, so the
        ' field and the typed class carry an underscore form of it. The lookup key must keep the
        ' hyphen exactly as stored. Changing it to the identifier form makes the lookup return
        ' Nothing and leaves this field cleared without any error.
        Me._tableSELDALIX_GenerateEODTrialBalance = CType(MyBase.Tables("SELDALIX-GenerateEODTrialBalance"),_SELDALIX_GenerateEODTrialBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me._tableSELDALIX_GenerateEODTrialBalance) Is Nothing) Then
                Me._tableSELDALIX_GenerateEODTrialBalance.InitVars
            End If
        End If
        ' This key uses an underscore where the previous key uses a hyphen. Both are written as
        ' the stored names are, so the separator must not be made the same across the two keys.
        Me.tableSELDALIX_GenerateEODTransaction = CType(MyBase.Tables("SELDALIX_GenerateEODTransaction"),SELDALIX_GenerateEODTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GenerateEODTransaction) Is Nothing) Then
                Me.tableSELDALIX_GenerateEODTransaction.InitVars
            End If
        End If
        ' A table added to the set later needs a block like this one. Without it, its typed field
        ' is never rebound after loading, while the other fields here are.
        Me.tableSELDALIX_GenerateEODHoldingPosition = CType(MyBase.Tables("SELDALIX_GenerateEODHoldingPosition"),SELDALIX_GenerateEODHoldingPositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDALIX_GenerateEODHoldingPosition) Is Nothing) Then
                Me.tableSELDALIX_GenerateEODHoldingPosition.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
