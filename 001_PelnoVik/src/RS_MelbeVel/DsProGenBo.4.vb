Imports System
Imports System.Data
Imports System.Xml.Serialization


Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Points every typed table field of the set at the table of the same name now held in
        ''' Tables. With initTable True, each table found also gets its own InitVars call, which
        ''' rebinds its column fields. DebuggerNonUserCode makes the debugger step over this method.
        ''' GeneratedCode names the typed data set generator, so the list of tables here must stay
        ''' in step with the set's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Tables(name) returns Nothing when the set holds no table by that name, so the field
            ' becomes Nothing and no error is raised here. If a table is present under this name
            ' but is not a LorvoVexAttributionWrkDataTable, CType throws InvalidCastException. Every
            ' block below follows this same rule.
            Me.tableLorvoVexAttributionWrk = CType(MyBase.Tables("LorvoVexAttributionWrk"),DsProGenBo.LorvoVexAttributionWrkDataTable)
            ' The field is assigned before this test on every call, whatever initTable is, so a
            ' False call still drops a reference to a table that has left the set.
            If (initTable = true) Then
                ' A table that is not in the set is skipped, not treated as a failure. A set that
                ' carries only some of these tables still initialises, and the fields of the
                ' absent ones stay Nothing.
                If (Not (Me.tableLorvoVexAttributionWrk) Is Nothing) Then
                    ' The call goes through the field assigned just above, so within each block
                    ' the assignment must come first. Swapping the two lines would call InitVars
                    ' on the previous table, or on Nothing.
                    Me.tableLorvoVexAttributionWrk.InitVars
                End If
            End If
            ' Each block reads only its own name and its own field. Blocks can be added, removed
            ' or reordered without changing what the others bind, as long as each keeps
            ' assign-then-init order.
            Me.tablepGetTotFVByFund = CType(MyBase.Tables("pGetTotFVByFund"),DsProGenBo.pGetTotFVByFundDataTable)
            If (initTable = true) Then
                ' VB gives Is a higher precedence than Not, so this reads as Not (field Is
                ' Nothing) and is true only when the lookup found a table. The parentheses around
                ' the field do not change that grouping.
                If (Not (Me.tablepGetTotFVByFund) Is Nothing) Then
                    ' The call takes no arguments and belongs to the typed table class, not to
                    ' this Boolean overload on the set. It therefore does not re-enter this
                    ' method.
                    Me.tablepGetTotFVByFund.InitVars
                End If
            End If
            ' The lookup matches the whole table name, not a prefix. This block and the one for
            ' "pGetTotFVByFund" bind two separate tables even though one name starts with the
            ' other.
            Me.tablepGetTotFVByFundByDate = CType(MyBase.Tables("pGetTotFVByFundByDate"),DsProGenBo.pGetTotFVByFundByDateDataTable)
            ' Worked case: suppose the set holds "pGetTotFVByFundByDate" but not
            ' "pGetTotFVByFund". This call then leaves the earlier field Nothing and binds this
            ' one, and with initTable True only this block's InitVars runs.
            If (initTable = true) Then
                If (Not (Me.tablepGetTotFVByFundByDate) Is Nothing) Then
                    ' InitVars calls happen in block order, top to bottom. When this table's
                    ' InitVars runs, every block above has already bound its field in this call,
                    ' and no block below has looked up its table yet.
                    Me.tablepGetTotFVByFundByDate.InitVars
                End If
            End If
            ' "LorvoVexDailyTrialBalanceMstTBCheck" and "LorvoVexDailyTrialBalanceMst" further down are
            ' distinct tables. Each string must be spelled exactly as the table is named in the
            ' set.
            Me.tableLorvoVexDailyTrialBalanceMstTBCheck = CType(MyBase.Tables("LorvoVexDailyTrialBalanceMstTBCheck"),DsProGenBo.LorvoVexDailyTrialBalanceMstTBCheckDataTable)
            ' If the CType just above throws, the method stops at that point. Fields assigned in
            ' earlier blocks already point at their new tables, while this field and every field
            ' below keep whatever they held before the call.
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexDailyTrialBalanceMstTBCheck) Is Nothing) Then
                    ' An exception thrown inside a table's InitVars ends the method the same way.
                    ' This field has already been reassigned, but no later block runs in this
                    ' call.
                    Me.tableLorvoVexDailyTrialBalanceMstTBCheck.InitVars
                End If
            End If
            ' If the string and the table name drift apart, for example after the schema is
            ' renamed, this line quietly leaves the field Nothing instead of failing. A mismatch
            ' shows up only later, where the field is used.
            Me.tableTBCashFlagItem = CType(MyBase.Tables("TBCashFlagItem"),DsProGenBo.TBCashFlagItemDataTable)
            ' InitVars runs only when both tests pass: initTable is True and the field is not
            ' Nothing. With initTable False the inner test is never reached, so the lookup result
            ' is stored and nothing more is done with it here.
            If (initTable = true) Then
                If (Not (Me.tableTBCashFlagItem) Is Nothing) Then
                    ' Worked case for a False call: the set holds "TBCashFlagItem", so the field
                    ' takes that table, but its InitVars is not called. The table's own column
                    ' fields are left as they were before this call.
                    Me.tableTBCashFlagItem.InitVars
                End If
            End If
            ' The string in Tables(...) and the class in CType must both match this table.
            ' Changing one without the other either returns Nothing or throws InvalidCastException
            ' on this line.
            Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm = CType(MyBase.Tables("pLorvoVexPositionTrnSelectNetProceedSCMtm"),DsProGenBo.pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
            ' Neither test has a side effect, so swapping the nesting of the two Ifs would give
            ' the same outcome. The flag test sits outside and is cheaper to skip on.
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.InitVars
                End If
            End If
            Me.tablepGetTrnTotFVCostByFundByDate = CType(MyBase.Tables("pGetTrnTotFVCostByFundByDate"),DsProGenBo.pGetTrnTotFVCostByFundByDateDataTable)
            ' Comparing a Boolean to True yields the Boolean itself, so this condition is true
            ' exactly when initTable is True, in every block alike.
            If (initTable = true) Then
                If (Not (Me.tablepGetTrnTotFVCostByFundByDate) Is Nothing) Then
                    ' Calling this method twice with True reassigns each field to the table it
                    ' already holds and calls each table's InitVars a second time. What that
                    ' second call does depends on the table class.
                    Me.tablepGetTrnTotFVCostByFundByDate.InitVars
                End If
            End If
            Me.tablepGetMVFCByAssetClass = CType(MyBase.Tables("pGetMVFCByAssetClass"),DsProGenBo.pGetMVFCByAssetClassDataTable)
            ' MyBase.Tables reads the Tables collection that the DataSet base class keeps. The
            ' lookup is by name, so the position of this table in that collection has no effect on
            ' which table gets bound.
            If (initTable = true) Then
                If (Not (Me.tablepGetMVFCByAssetClass) Is Nothing) Then
                    Me.tablepGetMVFCByAssetClass.InitVars
                End If
            End If
            ' Most blocks follow one naming pattern: the field is "table" plus the table name, and
            ' the class is the table name plus "DataTable", nested in DsProGenBo. The block whose
            ' lookup string holds a hyphen does not follow it, so check before copying a block as
            ' a template.
            Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(MyBase.Tables("pLorvoVexPositionTrnFundBrokerExp"),DsProGenBo.pLorvoVexPositionTrnFundBrokerExpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnFundBrokerExp) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnFundBrokerExp.InitVars
                End If
            End If
            ' Worked case: suppose the set holds a plain DataTable named
            ' "pLorvoVexPositionTrnComBrokerExp" and not the typed class. CType then throws
            ' InvalidCastException on this line, and every block below is skipped for this call.
            Me.tablepLorvoVexPositionTrnComBrokerExp = CType(MyBase.Tables("pLorvoVexPositionTrnComBrokerExp"),DsProGenBo.pLorvoVexPositionTrnComBrokerExpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnComBrokerExp) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnComBrokerExp.InitVars
                End If
            End If
            ' Each field is written whether the lookup returns a table or Nothing. After a call
            ' that completes, no field handled here still points at a table left over from an
            ' earlier call.
            Me.tablesp_TaxGainsDisposalByFund = CType(MyBase.Tables("sp_TaxGainsDisposalByFund"),DsProGenBo.sp_TaxGainsDisposalByFundDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_TaxGainsDisposalByFund) Is Nothing) Then
                    Me.tablesp_TaxGainsDisposalByFund.InitVars
                End If
            End If
            ' "sp_GetFinYearStart" and "sp_GetFinYearEnd" just below are two separate lookups.
            ' Nothing links them, so one can be bound while the other is Nothing.
            Me.tablesp_GetFinYearStart = CType(MyBase.Tables("sp_GetFinYearStart"),DsProGenBo.sp_GetFinYearStartDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetFinYearStart) Is Nothing) Then
                    Me.tablesp_GetFinYearStart.InitVars
                End If
            End If
            ' When initTable is True, the pair still needs two separate InitVars calls, one per
            ' block. Initialising one of the two tables never initialises the other.
            Me.tablesp_GetFinYearEnd = CType(MyBase.Tables("sp_GetFinYearEnd"),DsProGenBo.sp_GetFinYearEndDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetFinYearEnd) Is Nothing) Then
                    Me.tablesp_GetFinYearEnd.InitVars
                End If
            End If
            ' Nothing here adds, removes or renames a table in the set. The method only reads
            ' Tables and writes fields, so which fields end up bound depends entirely on which
            ' tables the set already holds.
            Me.tablepLorvoVexSettlementMasterDetailSelect = CType(MyBase.Tables("pLorvoVexSettlementMasterDetailSelect"),DsProGenBo.pLorvoVexSettlementMasterDetailSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexSettlementMasterDetailSelect) Is Nothing) Then
                    Me.tablepLorvoVexSettlementMasterDetailSelect.InitVars
                End If
            End If
            ' When initTable is True and this table is absent, nothing is called for it. No later
            ' block depends on it being present.
            Me.tablepLorvoVexPositionTrnLookUp = CType(MyBase.Tables("pLorvoVexPositionTrnLookUp"),DsProGenBo.pLorvoVexPositionTrnLookUpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnLookUp) Is Nothing) Then
                    ' This call is reached only after the test above has shown the field is not
                    ' Nothing, so it cannot fail for lack of an object.
                    Me.tablepLorvoVexPositionTrnLookUp.InitVars
                End If
            End If
            ' The block touches only its own field. A failure here affects this field and the
            ' blocks below, not the fields already bound above.
            Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGetRetainProfit"),DsProGenBo.pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.InitVars
                End If
            End If
            ' The "v_" start is part of the table name itself. It appears unchanged in the lookup
            ' string, after "table" in the field and before "DataTable" in the class.
            Me.tablev_LorvoVexDailyTBMst = CType(MyBase.Tables("v_LorvoVexDailyTBMst"),DsProGenBo.v_LorvoVexDailyTBMstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_LorvoVexDailyTBMst) Is Nothing) Then
                    Me.tablev_LorvoVexDailyTBMst.InitVars
                End If
            End If
            ' The same holds for the "pv_" start here: the lookup string, the field and the class
            ' all carry the full name including its underscore.
            Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(MyBase.Tables("pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL"),DsProGenBo.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL) Is Nothing) Then
                    Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.InitVars
                End If
            End If
            ' With initTable True and this table present, its InitVars runs before the two tables
            ' below have even been looked up. Any work in this call that needed them bound first
            ' would not find them ready yet.
            Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(MyBase.Tables("pv_LorvoVexDailyTBMstEndOfYearRollover"),DsProGenBo.pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover) Is Nothing) Then
                    Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.InitVars
                End If
            End If
            ' "BoAAACPExpoHst" and "BoAAACPExpoMst" differ by one part of the name. Each lookup
            ' finds only its own table.
            Me.tableBoAAACPExpoHst = CType(MyBase.Tables("BoAAACPExpoHst"),DsProGenBo.BoAAACPExpoHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAACPExpoHst) Is Nothing) Then
                    Me.tableBoAAACPExpoHst.InitVars
                End If
            End If
            Me.tableBoAAACPExpoMst = CType(MyBase.Tables("BoAAACPExpoMst"),DsProGenBo.BoAAACPExpoMstDataTable)
            ' Worked case: suppose the set holds "BoAAACPExpoMst" but not "BoAAACPExpoHst". The
            ' field above ends up Nothing and this one is bound, so of the two only this table
            ' gets InitVars when initTable is True.
            If (initTable = true) Then
                If (Not (Me.tableBoAAACPExpoMst) Is Nothing) Then
                    Me.tableBoAAACPExpoMst.InitVars
                End If
            End If
            ' "sp_GenAccountMovement" here, "sp_AccMovementDtl" below and "sp_AccountMovement"
            ' much further down are three separate lookups. Each needs its own exact name.
            Me.tablesp_GenAccountMovement = CType(MyBase.Tables("sp_GenAccountMovement"),DsProGenBo.sp_GenAccountMovementDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenAccountMovement) Is Nothing) Then
                    Me.tablesp_GenAccountMovement.InitVars
                End If
            End If
            ' An absent table here leaves only this field Nothing. The movement lookups above and
            ' further down are unaffected.
            Me.tablesp_AccMovementDtl = CType(MyBase.Tables("sp_AccMovementDtl"),DsProGenBo.sp_AccMovementDtlDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_AccMovementDtl) Is Nothing) Then
                    Me.tablesp_AccMovementDtl.InitVars
                End If
            End If
            ' This exact-name lookup never returns the table named
            ' "pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC". That longer name has its own
            ' block further down.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlag"),DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag.InitVars
                End If
            End If
            ' The field keeps exactly the table object returned by the lookup. No new table is
            ' created at this point.
            Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll"),DsProGenBo.pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll.InitVars
                End If
            End If
            ' If the set holds this table under a different letter case or spelling, the binding
            ' result depends on that name, not on this block's intent. Keep the string equal to
            ' the table's actual name.
            Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj = CType(MyBase.Tables("pLorvoVexSettlementTrnSelectTotRoundingAdj"),DsProGenBo.pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj) Is Nothing) Then
                    Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.InitVars
                End If
            End If
            ' Several names below share the long "pLorvoVexPositionMstHstSelect" start. Each lookup
            ' still needs its full exact string.
            Me.tablepLorvoVexPositionMstHstSelectActiveFundList = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectActiveFundList"),DsProGenBo.pLorvoVexPositionMstHstSelectActiveFundListDataTable)
            ' A name that is only a prefix of this one, such as "pLorvoVexPositionMstHst", would
            ' not bind this table.
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectActiveFundList) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectActiveFundList.InitVars
                End If
            End If
            Me.tablepLorvoVexManualJournalTrnSelectExpImp = CType(MyBase.Tables("pLorvoVexManualJournalTrnSelectExpImp"),DsProGenBo.pLorvoVexManualJournalTrnSelectExpImpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexManualJournalTrnSelectExpImp) Is Nothing) Then
                    Me.tablepLorvoVexManualJournalTrnSelectExpImp.InitVars
                End If
            End If
            ' As in every block, the lookup result is cast before it is stored. A missing table
            ' gives Nothing, and a table of another class gives InvalidCastException.
            Me.tablepGetLimitPercentage = CType(MyBase.Tables("pGetLimitPercentage"),DsProGenBo.pGetLimitPercentageDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetLimitPercentage) Is Nothing) Then
                    Me.tablepGetLimitPercentage.InitVars
                End If
            End If
            ' A table added to the set's schema needs its own block here in this same three-step
            ' form. Without one, this method never touches its field, even when the table is
            ' present in Tables.
            Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstGenerateTB"),DsProGenBo.pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.InitVars
                End If
            End If
            ' This block and the next differ only in their middle part, "Settlement" against
            ' "Position". Each binds its own table and each calls its own InitVars.
            Me.tablepLorvoVexSettlementTrnSelectSumGains = CType(MyBase.Tables("pLorvoVexSettlementTrnSelectSumGains"),DsProGenBo.pLorvoVexSettlementTrnSelectSumGainsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexSettlementTrnSelectSumGains) Is Nothing) Then
                    Me.tablepLorvoVexSettlementTrnSelectSumGains.InitVars
                End If
            End If
            ' If only one of this pair is present in the set, only that one is bound. The other
            ' field becomes Nothing in this call rather than keeping an old value.
            Me.tablepLorvoVexPositionTrnSelectSumGains = CType(MyBase.Tables("pLorvoVexPositionTrnSelectSumGains"),DsProGenBo.pLorvoVexPositionTrnSelectSumGainsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnSelectSumGains) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnSelectSumGains.InitVars
                End If
            End If
            ' The "2" in the name is part of the table name. The lookup string and the class name
            ' must both keep it.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID"),DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.InitVars
                End If
            End If
            ' With initTable False, this call only refreshes the reference. It does not run the
            ' table's own InitVars.
            Me.tablesp_SYSAccCheckingTool = CType(MyBase.Tables("sp_SYSAccCheckingTool"),DsProGenBo.sp_SYSAccCheckingToolDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_SYSAccCheckingTool) Is Nothing) Then
                    Me.tablesp_SYSAccCheckingTool.InitVars
                End If
            End If
            ' After this method returns normally, each field it handles holds either the typed
            ' table found under its name or Nothing. Callers that use a field must allow for
            ' Nothing.
            Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstEOYRolling"),DsProGenBo.pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling.InitVars
                End If
            End If
            ' A table missing here does not stop the remaining blocks. Only an exception ends the
            ' method early.
            Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID = CType(MyBase.Tables("pLorvoVexSettlementTrnUpdateBnkAmtBySettleID"),DsProGenBo.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID) Is Nothing) Then
                    Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID.InitVars
                End If
            End If
            ' The lookup string must match the table name exactly as it is spelled, so keep it as
            ' shown.
            Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock"),DsProGenBo.pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
            ' The spelling in this name is shared by the string, the field, the class and the two
            ' references below. A rename must change all of them together.
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.InitVars
                End If
            End If
            ' If the field ends up Nothing, this block does nothing further, whatever initTable
            ' is.
            Me.tablepLorvoVexPositionTrnCheckTran = CType(MyBase.Tables("pLorvoVexPositionTrnCheckTran"),DsProGenBo.pLorvoVexPositionTrnCheckTranDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnCheckTran) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnCheckTran.InitVars
                End If
            End If
            ' Each lookup string in this method is a literal, so a table renamed in the schema is
            ' not picked up until the literal is changed to match.
            Me.tablesp_CheckInvalidTran_PriceThresHold = CType(MyBase.Tables("sp_CheckInvalidTran_PriceThresHold"),DsProGenBo.sp_CheckInvalidTran_PriceThresHoldDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CheckInvalidTran_PriceThresHold) Is Nothing) Then
                    Me.tablesp_CheckInvalidTran_PriceThresHold.InitVars
                End If
            End If
            ' The three "pvLorvoVexPositionMstHstGet...HoldingSelect" tables near here are separate
            ' entries. Binding one does not bind the others.
            Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetDerHoldingSelect"),DsProGenBo.pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InitVars
                End If
            End If
            ' The lookups run in the order the blocks appear, but none depends on another's
            ' result. Moving this block elsewhere changes only when its InitVars runs.
            Me.tablepPriceChangeCheck = CType(MyBase.Tables("pPriceChangeCheck"),DsProGenBo.pPriceChangeCheckDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepPriceChangeCheck) Is Nothing) Then
                    Me.tablepPriceChangeCheck.InitVars
                End If
            End If
            ' Worked case: suppose the set holds this table and initTable is True. The field is
            ' bound and its InitVars runs, and the two holding-select blocks around it are handled
            ' independently.
            Me.tablesp_GetRebateAmtList = CType(MyBase.Tables("sp_GetRebateAmtList"),DsProGenBo.sp_GetRebateAmtListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetRebateAmtList) Is Nothing) Then
                    Me.tablesp_GetRebateAmtList.InitVars
                End If
            End If
            ' This is the second of the three "pvLorvoVexPositionMstHstGet...HoldingSelect"
            ' blocks. The "Eqt" and "Cash" ones further down are further separate tables.
            Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBidHoldingSelect"),DsProGenBo.pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.InitVars
                End If
            End If
            ' "sp_EodPriceCheck" is also the start of the BND, DCF, IRS, UTF and DLN names.
            ' Whole-name lookup keeps each bound to its own table.
            Me.tablesp_EodPriceCheck = CType(MyBase.Tables("sp_EodPriceCheck"),DsProGenBo.sp_EodPriceCheckDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheck) Is Nothing) Then
                    Me.tablesp_EodPriceCheck.InitVars
                End If
            End If
            ' Worked case: suppose the set holds only "sp_EodPriceCheckBND". The
            ' "sp_EodPriceCheck" field above ends up Nothing and this one is bound, because
            ' neither name serves as a fallback for the other.
            Me.tablesp_EodPriceCheckBND = CType(MyBase.Tables("sp_EodPriceCheckBND"),DsProGenBo.sp_EodPriceCheckBNDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheckBND) Is Nothing) Then
                    Me.tablesp_EodPriceCheckBND.InitVars
                End If
            End If
            ' Each block uses its own typed class in CType. A table of the right name but built
            ' from another generated class would fail here rather than be bound.
            Me.tablepLorvoVexPositionMstHstSelectPerfAttrData = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectPerfAttrData"),DsProGenBo.pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectPerfAttrData) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.InitVars
                End If
            End If
            ' Like the neighbouring MstHstSelect blocks, this one needs its own full string, so
            ' shared leading text does not link them.
            Me.tablepLorvoVexPositionMstHstSelectBndSPMat = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectBndSPMat"),DsProGenBo.pLorvoVexPositionMstHstSelectBndSPMatDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectBndSPMat) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectBndSPMat.InitVars
                End If
            End If
            ' This name differs from "pvLorvoVexPositionMstHstGetBndHoldingSelect" further down by
            ' more than letter case. The two are separate tables, each found only by its own
            ' string.
            Me.tablepvLorvoVexPositionMstHstGetBNDHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBNDHolding"),DsProGenBo.pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetBNDHolding) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InitVars
                End If
            End If
            ' This name and "pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail" further down
            ' differ only by "MC". They are bound in separate blocks to separate tables.
            Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassDetail"),DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.InitVars
                End If
            End If
            ' This is the third of the "Get...HoldingSelect" series after "Der" and "Bid". The
            ' "Cash" one follows shortly below.
            Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetEqtHoldingSelect"),DsProGenBo.pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InitVars
                End If
            End If
            ' "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund" further down starts
            ' with this exact name. This lookup still binds only the table without "Fund".
            Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.InitVars
                End If
            End If
            ' Worked case: suppose initTable is True and this table is absent. The field becomes
            ' Nothing, the inner test fails, and the method moves straight on to the next block.
            Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetCashHoldingSelect"),DsProGenBo.pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InitVars
                End If
            End If
            ' The field is written even when the lookup returns Nothing. A reference from an
            ' earlier call is dropped in that case.
            Me.tablepLorvoVexPositionMstHstSelectCurCorp = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectCurCorp"),DsProGenBo.pLorvoVexPositionMstHstSelectCurCorpDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectCurCorp) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectCurCorp.InitVars
                End If
            End If
            ' The letters in "byStock" here match the Bond block above. The FWD block below uses
            ' "ByStock", and each string has to follow its own table's name.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.InitVars
                End If
            End If
            ' Like every block, a table missing under this name leaves the field Nothing without
            ' raising an error.
            Me.tableCheckRecordCount = CType(MyBase.Tables("CheckRecordCount"),DsProGenBo.CheckRecordCountDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCheckRecordCount) Is Nothing) Then
                    Me.tableCheckRecordCount.InitVars
                End If
            End If
            ' Only the typed class named in CType is accepted here. The "v_" start belongs to the
            ' name and is not a separate kind of lookup.
            Me.tablev_LorvoVexSettlementTrnReversal = CType(MyBase.Tables("v_LorvoVexSettlementTrnReversal"),DsProGenBo.v_LorvoVexSettlementTrnReversalDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_LorvoVexSettlementTrnReversal) Is Nothing) Then
                    Me.tablev_LorvoVexSettlementTrnReversal.InitVars
                End If
            End If
            ' The capital "B" in "ByStock" differs from the Bond and IRS blocks above. Keep each
            ' string exactly as its own table is named rather than making them uniform.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.InitVars
                End If
            End If
            ' "sp_EodExchangeCheck" further down is a shorter name and a separate table. Its
            ' lookup does not return this one, and this one does not return it.
            Me.tablesp_EodExchangeCheckDCI = CType(MyBase.Tables("sp_EodExchangeCheckDCI"),DsProGenBo.sp_EodExchangeCheckDCIDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodExchangeCheckDCI) Is Nothing) Then
                    Me.tablesp_EodExchangeCheckDCI.InitVars
                End If
            End If
            ' This block and the next share the "BND" ending with "sp_EodPriceCheckBND" above. The
            ' lookup compares the whole name, so the shared ending creates no link.
            Me.tablesp_EodLCDCheckBND = CType(MyBase.Tables("sp_EodLCDCheckBND"),DsProGenBo.sp_EodLCDCheckBNDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodLCDCheckBND) Is Nothing) Then
                    Me.tablesp_EodLCDCheckBND.InitVars
                End If
            End If
            ' If this table is absent, only its field becomes Nothing. Its neighbours ending in
            ' "BND" are bound or not on their own.
            Me.tablesp_EodPYTMCheckBND = CType(MyBase.Tables("sp_EodPYTMCheckBND"),DsProGenBo.sp_EodPYTMCheckBNDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPYTMCheckBND) Is Nothing) Then
                    Me.tablesp_EodPYTMCheckBND.InitVars
                End If
            End If
            ' "sp_EodCurveCheckDCF" further down shares the "DCF" ending. It is a different table
            ' with its own block.
            Me.tablesp_EodPriceCheckDCF = CType(MyBase.Tables("sp_EodPriceCheckDCF"),DsProGenBo.sp_EodPriceCheckDCFDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheckDCF) Is Nothing) Then
                    Me.tablesp_EodPriceCheckDCF.InitVars
                End If
            End If
            ' "pvLorvoVexPositionMstHstGetFWDHoldingForMaturity" further down differs from this
            ' name only in the product part. Each of the two is bound separately.
            Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"),DsProGenBo.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.InitVars
                End If
            End If
            ' The "IRS" variant of the "sp_EodPriceCheck" family is found only by this full
            ' string.
            Me.tablesp_EodPriceCheckIRS = CType(MyBase.Tables("sp_EodPriceCheckIRS"),DsProGenBo.sp_EodPriceCheckIRSDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheckIRS) Is Nothing) Then
                    Me.tablesp_EodPriceCheckIRS.InitVars
                End If
            End If
            ' This is the only name in the group that contains "ZeroPrice". A typo in the string
            ' would leave the field Nothing without an error.
            Me.tablesp_EodZeroPriceCheckPDT = CType(MyBase.Tables("sp_EodZeroPriceCheckPDT"),DsProGenBo.sp_EodZeroPriceCheckPDTDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodZeroPriceCheckPDT) Is Nothing) Then
                    Me.tablesp_EodZeroPriceCheckPDT.InitVars
                End If
            End If
            ' "LorvoVexMasterExtHst" and "LorvoVexMasterExt" further down are separate tables. Neither
            ' lookup finds the other.
            Me.tableLorvoVexMasterExtHst = CType(MyBase.Tables("LorvoVexMasterExtHst"),DsProGenBo.LorvoVexMasterExtHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexMasterExtHst) Is Nothing) Then
                    Me.tableLorvoVexMasterExtHst.InitVars
                End If
            End If
            ' This name ends like "LorvoVexMasterExtHst" above but is a different table. The "pv"
            ' start and the "PositionMst" part are both part of the lookup string.
            Me.tablepvLorvoVexPositionMstExtHst = CType(MyBase.Tables("pvLorvoVexPositionMstExtHst"),DsProGenBo.pvLorvoVexPositionMstExtHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstExtHst) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstExtHst.InitVars
                End If
            End If
            ' When initTable is False, this block leaves the table's column fields untouched and
            ' only refreshes the reference.
            Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(MyBase.Tables("pvLorvoVexDailyTrialBalanceMstGetGST"),DsProGenBo.pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexDailyTrialBalanceMstGetGST) Is Nothing) Then
                    Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.InitVars
                End If
            End If
            ' The "Eqt" here appears in other names too. Only this exact string binds this field.
            Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetEqtImpairmentHolding"),DsProGenBo.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.InitVars
                End If
            End If
            ' "pLorvoVexPositionTranSettMasterDetailSelect",
            ' "pLorvoVexPositionSettMasterDetailSelect" below and
            ' "pLorvoVexSettlementMasterDetailSelect" further up are three separate tables. Each
            ' lookup returns only its own.
            Me.tablepLorvoVexPositionTranSettMasterDetailSelect = CType(MyBase.Tables("pLorvoVexPositionTranSettMasterDetailSelect"),DsProGenBo.pLorvoVexPositionTranSettMasterDetailSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTranSettMasterDetailSelect) Is Nothing) Then
                    Me.tablepLorvoVexPositionTranSettMasterDetailSelect.InitVars
                End If
            End If
            ' Worked case: suppose the set holds the "Tran" variant above but not this one. The
            ' field above is bound and this field becomes Nothing.
            Me.tablepLorvoVexPositionSettMasterDetailSelect = CType(MyBase.Tables("pLorvoVexPositionSettMasterDetailSelect"),DsProGenBo.pLorvoVexPositionSettMasterDetailSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionSettMasterDetailSelect) Is Nothing) Then
                    Me.tablepLorvoVexPositionSettMasterDetailSelect.InitVars
                End If
            End If
            ' This shorter name is a whole-name lookup. It does not return
            ' "sp_EodExchangeCheckDCI" above, whatever order the tables were added in.
            Me.tablesp_EodExchangeCheck = CType(MyBase.Tables("sp_EodExchangeCheck"),DsProGenBo.sp_EodExchangeCheckDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodExchangeCheck) Is Nothing) Then
                    Me.tablesp_EodExchangeCheck.InitVars
                End If
            End If
            ' "UTF" appears here and in "sp_EodPriceCheckUTF" further down. The two tables are
            ' bound independently.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentUTFHolding"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.InitVars
                End If
            End If
            ' Each InitVars call here happens inside the same method call as every other block, so
            ' all of them follow the same initTable value.
            Me.tablesp_UpdateAccType = CType(MyBase.Tables("sp_UpdateAccType"),DsProGenBo.sp_UpdateAccTypeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UpdateAccType) Is Nothing) Then
                    Me.tablesp_UpdateAccType.InitVars
                End If
            End If
            ' The "DLN" variant completes the "sp_EodPriceCheck" family in this method. Like the
            ' others, it is bound only by its full name.
            Me.tablesp_EodPriceCheckDLN = CType(MyBase.Tables("sp_EodPriceCheckDLN"),DsProGenBo.sp_EodPriceCheckDLNDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheckDLN) Is Nothing) Then
                    Me.tablesp_EodPriceCheckDLN.InitVars
                End If
            End If
            ' Underscores inside the table name stay in the string, the field and the class alike.
            ' Only the hyphenated name near the end needs different handling.
            Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL = CType(MyBase.Tables("LorvoVexPositionTrn_CPListByTradeDate_EQTSBL"),DsProGenBo.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL) Is Nothing) Then
                    Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.InitVars
                End If
            End If
            ' Worked case: suppose a table named "sp_UpdateStockCode" is present but of another
            ' class. CType throws here, and the fields for the blocks from here on keep their
            ' values from before this call.
            Me.tablesp_UpdateStockCode = CType(MyBase.Tables("sp_UpdateStockCode"),DsProGenBo.sp_UpdateStockCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UpdateStockCode) Is Nothing) Then
                    Me.tablesp_UpdateStockCode.InitVars
                End If
            End If
            ' "LorvoVexCashFXAvgCostHst" here and "spGenCashFXAvgCost" in the next block are two
            ' tables that share part of their names. Each binds to its own field.
            Me.tableLorvoVexCashFXAvgCostHst = CType(MyBase.Tables("LorvoVexCashFXAvgCostHst"),DsProGenBo.LorvoVexCashFXAvgCostHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexCashFXAvgCostHst) Is Nothing) Then
                    Me.tableLorvoVexCashFXAvgCostHst.InitVars
                End If
            End If
            ' If one of this pair is present and the other absent, the absent one's field becomes
            ' Nothing. Its InitVars is skipped, and the other is unaffected.
            Me.tablespGenCashFXAvgCost = CType(MyBase.Tables("spGenCashFXAvgCost"),DsProGenBo.spGenCashFXAvgCostDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGenCashFXAvgCost) Is Nothing) Then
                    Me.tablespGenCashFXAvgCost.InitVars
                End If
            End If
            ' As everywhere in this method, the table's InitVars is called only through this
            ' field, after the assignment just above.
            Me.tablespGetPortHoldingMatch = CType(MyBase.Tables("spGetPortHoldingMatch"),DsProGenBo.spGetPortHoldingMatchDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetPortHoldingMatch) Is Nothing) Then
                    Me.tablespGetPortHoldingMatch.InitVars
                End If
            End If
            ' "LorvoVexManualJournalTrn" is separate from "pLorvoVexManualJournalTrnSelectExpImp" above.
            ' Here the field is bound only when the set holds a table with exactly this name.
            Me.tableLorvoVexManualJournalTrn = CType(MyBase.Tables("LorvoVexManualJournalTrn"),DsProGenBo.LorvoVexManualJournalTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexManualJournalTrn) Is Nothing) Then
                    Me.tableLorvoVexManualJournalTrn.InitVars
                End If
            End If
            ' Same pattern for "LorvoVexSettlementTrn": the field takes whatever table the set holds
            ' under this exact name, or Nothing.
            Me.tableLorvoVexSettlementTrn = CType(MyBase.Tables("LorvoVexSettlementTrn"),DsProGenBo.LorvoVexSettlementTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexSettlementTrn) Is Nothing) Then
                    Me.tableLorvoVexSettlementTrn.InitVars
                End If
            End If
            ' This is the "MC" counterpart of the detail block further up. It is a separate table
            ' with its own field.
            Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail"),DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.InitVars
                End If
            End If
            ' This is the "MC" counterpart of "pLorvoVexDailyTrialBalanceMstSelectByCashFlag"
            ' above. The extra letters make it a separate lookup.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC = CType(MyBase.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC"),DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC) Is Nothing) Then
                    Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC.InitVars
                End If
            End If
            ' This name and "sp_EodPriceCheckDCF" above differ in their middle part. Each needs
            ' its own block.
            Me.tablesp_EodCurveCheckDCF = CType(MyBase.Tables("sp_EodCurveCheckDCF"),DsProGenBo.sp_EodCurveCheckDCFDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodCurveCheckDCF) Is Nothing) Then
                    Me.tablesp_EodCurveCheckDCF.InitVars
                End If
            End If
            ' "v_LorvoVexPositionTrn" and "LorvoVexPositionTrn" further down are both looked up by full
            ' name. Neither lookup returns the other table.
            Me.tablev_LorvoVexPositionTrn = CType(MyBase.Tables("v_LorvoVexPositionTrn"),DsProGenBo.v_LorvoVexPositionTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_LorvoVexPositionTrn) Is Nothing) Then
                    Me.tablev_LorvoVexPositionTrn.InitVars
                End If
            End If
            ' This name contains "MstExt" like the ext-history tables above, but the lookup
            ' matches it only as a whole.
            Me.tablepvLorvoVexPositionTrnGetTrnMstExt = CType(MyBase.Tables("pvLorvoVexPositionTrnGetTrnMstExt"),DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionTrnGetTrnMstExt) Is Nothing) Then
                    Me.tablepvLorvoVexPositionTrnGetTrnMstExt.InitVars
                End If
            End If
            ' This block and the "GetBNDHolding" block further up are separate. The separation
            ' rests on their different full names.
            Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetBndHoldingSelect"),DsProGenBo.pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InitVars
                End If
            End If
            ' This table's name is shorter than the "pLorvoVexSettlement..." names above. Whole-name
            ' lookup keeps them apart.
            Me.tablepLorvoVexSettTran = CType(MyBase.Tables("pLorvoVexSettTran"),DsProGenBo.pLorvoVexSettTranDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexSettTran) Is Nothing) Then
                    Me.tablepLorvoVexSettTran.InitVars
                End If
            End If
            ' The "N" in this name is part of the lookup string and must be kept as written.
            Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectMstNProdDetail"),DsProGenBo.pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InitVars
                End If
            End If
            ' Long names follow the same three-step pattern. The only cost of the length is that a
            ' typo is harder to spot, and a typo leaves the field Nothing.
            Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo = CType(MyBase.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo"),DsProGenBo.aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.InitVars
                End If
            End If
            ' Worked case: suppose initTable is True and this table is present. The field is bound
            ' and its InitVars runs, and nothing else in the set changes as a result of this
            ' block.
            Me.tablespTransferFXGains = CType(MyBase.Tables("spTransferFXGains"),DsProGenBo.spTransferFXGainsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespTransferFXGains) Is Nothing) Then
                    Me.tablespTransferFXGains.InitVars
                End If
            End If
            ' "BoAAAPHMTrn", "BoAAAPHMExcelCol" below and "BoAAAPHMTempTrn" further down are three
            ' separate tables with one shared start. Each has its own block.
            Me.tableBoAAAPHMTrn = CType(MyBase.Tables("BoAAAPHMTrn"),DsProGenBo.BoAAAPHMTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAPHMTrn) Is Nothing) Then
                    Me.tableBoAAAPHMTrn.InitVars
                End If
            End If
            ' An absent table here leaves this field Nothing. The other two tables that share its
            ' start are bound or not on their own.
            Me.tableBoAAAPHMExcelCol = CType(MyBase.Tables("BoAAAPHMExcelCol"),DsProGenBo.BoAAAPHMExcelColDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAPHMExcelCol) Is Nothing) Then
                    Me.tableBoAAAPHMExcelCol.InitVars
                End If
            End If
            ' This is the "FWD" counterpart of the "DCI" maturity block further up. Each is found
            ' only by its own full name.
            Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity = CType(MyBase.Tables("pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"),DsProGenBo.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.InitVars
                End If
            End If
            ' The trailing "Fund" makes this a different name from the "...HoldingbyStock" block
            ' further up. The two fields are bound independently.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.InitVars
                End If
            End If
            ' "v_LorvoVexPositionMstHst" and "LorvoVexPositionMstHst" further down are distinct tables,
            ' each bound on its own line.
            Me.tablev_LorvoVexPositionMstHst = CType(MyBase.Tables("v_LorvoVexPositionMstHst"),DsProGenBo.v_LorvoVexPositionMstHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_LorvoVexPositionMstHst) Is Nothing) Then
                    Me.tablev_LorvoVexPositionMstHst.InitVars
                End If
            End If
            ' "spRollByProduct", "spRollTB" and "spRollPendingList" further down share only their
            ' start. Each is a separate lookup.
            Me.tablespRollByProduct = CType(MyBase.Tables("spRollByProduct"),DsProGenBo.spRollByProductDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespRollByProduct) Is Nothing) Then
                    Me.tablespRollByProduct.InitVars
                End If
            End If
            ' A table missing here is skipped. The next block still runs.
            Me.tablespUpdateMstByEventID = CType(MyBase.Tables("spUpdateMstByEventID"),DsProGenBo.spUpdateMstByEventIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdateMstByEventID) Is Nothing) Then
                    Me.tablespUpdateMstByEventID.InitVars
                End If
            End If
            ' The underscore and the text after it belong to the table name, so the lookup string,
            ' the field and the class all keep them unchanged.
            Me.tablepLorvoVexNavTwrrHst_BloombergAIM = CType(MyBase.Tables("pLorvoVexNavTwrrHst_BloombergAIM"),DsProGenBo.pLorvoVexNavTwrrHst_BloombergAIMDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexNavTwrrHst_BloombergAIM) Is Nothing) Then
                    Me.tablepLorvoVexNavTwrrHst_BloombergAIM.InitVars
                End If
            End If
            ' This lookup either binds this exact name or leaves the field Nothing. It never binds
            ' a near match.
            Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity = CType(MyBase.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity"),DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity) Is Nothing) Then
                    Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InitVars
                End If
            End If
            ' Each block is self-contained, so removing this one would leave only its own field
            ' unassigned by this method.
            Me.tablesp_GetBloombergIntegrationPosition = CType(MyBase.Tables("sp_GetBloombergIntegrationPosition"),DsProGenBo.sp_GetBloombergIntegrationPositionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetBloombergIntegrationPosition) Is Nothing) Then
                    Me.tablesp_GetBloombergIntegrationPosition.InitVars
                End If
            End If
            ' As in every block, the cast uses the class nested in DsProGenBo. A table created
            ' from any other class under this name makes CType throw.
            Me.tablesp_GetMstDistinctByFundStockMasterID = CType(MyBase.Tables("sp_GetMstDistinctByFundStockMasterID"),DsProGenBo.sp_GetMstDistinctByFundStockMasterIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetMstDistinctByFundStockMasterID) Is Nothing) Then
                    Me.tablesp_GetMstDistinctByFundStockMasterID.InitVars
                End If
            End If
            ' The "_Main" ending is part of the name, so a table named without it would not be
            ' found here.
            Me.tablesp_EodValMethod_Main = CType(MyBase.Tables("sp_EodValMethod_Main"),DsProGenBo.sp_EodValMethod_MainDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodValMethod_Main) Is Nothing) Then
                    Me.tablesp_EodValMethod_Main.InitVars
                End If
            End If
            ' This is the longest lookup in the method. The same string, field and class rules
            ' apply, and only an exact match binds the field.
            Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(MyBase.Tables("pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID"),DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID) Is Nothing) Then
                    Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.InitVars
                End If
            End If
            ' "LorvoVexDailyTrialBalanceMst" is also the start of several other table names in this
            ' set. Only the exact name is bound here.
            Me.tableLorvoVexDailyTrialBalanceMst = CType(MyBase.Tables("LorvoVexDailyTrialBalanceMst"),DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexDailyTrialBalanceMst) Is Nothing) Then
                    Me.tableLorvoVexDailyTrialBalanceMst.InitVars
                End If
            End If
            ' Worked case: suppose the set lacks this table. The field becomes Nothing, and with
            ' initTable True the inner test fails, so no InitVars call is made for it.
            Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(MyBase.Tables("pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"),DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal) Is Nothing) Then
                    Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.InitVars
                End If
            End If
            ' "spFOAAATrnProcess" and "spFOAAATrnProcessMJ" just below are separate tables. Each
            ' string must keep its own exact spelling.
            Me.tablespFOAAATrnProcess = CType(MyBase.Tables("spFOAAATrnProcess"),DsProGenBo.spFOAAATrnProcessDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespFOAAATrnProcess) Is Nothing) Then
                    Me.tablespFOAAATrnProcess.InitVars
                End If
            End If
            ' This block sits between the two "spFOAAATrnProcess" blocks, but it is not tied to
            ' them. Their order matters only for the sequence of InitVars calls.
            Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(MyBase.Tables("pvLorvoVexPositionTrnGetFWDTrnList"),DsProGenBo.pvLorvoVexPositionTrnGetFWDTrnListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionTrnGetFWDTrnList) Is Nothing) Then
                    Me.tablepvLorvoVexPositionTrnGetFWDTrnList.InitVars
                End If
            End If
            ' This "MJ" variant is bound only by this full name. The block above does not bind it.
            Me.tablespFOAAATrnProcessMJ = CType(MyBase.Tables("spFOAAATrnProcessMJ"),DsProGenBo.spFOAAATrnProcessMJDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespFOAAATrnProcessMJ) Is Nothing) Then
                    Me.tablespFOAAATrnProcessMJ.InitVars
                End If
            End If
            ' Like every block, a failing cast here stops the method. Blocks already run keep
            ' their new values.
            Me.tablespXenosFWDMaturityRecon = CType(MyBase.Tables("spXenosFWDMaturityRecon"),DsProGenBo.spXenosFWDMaturityReconDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespXenosFWDMaturityRecon) Is Nothing) Then
                    Me.tablespXenosFWDMaturityRecon.InitVars
                End If
            End If
            ' This is the third table with the "BoAAAPHM" start. It is bound here, well apart from
            ' the other two, and that separation has no effect on how any of them is bound.
            Me.tableBoAAAPHMTempTrn = CType(MyBase.Tables("BoAAAPHMTempTrn"),DsProGenBo.BoAAAPHMTempTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAAPHMTempTrn) Is Nothing) Then
                    Me.tableBoAAAPHMTempTrn.InitVars
                End If
            End If
            ' The name here is a prefix of the "pLorvoVexNavTwrrHst_..." table above only after
            ' its leading "p" is removed. The two names are different strings and separate tables.
            Me.tableLorvoVexNavTwrrHst = CType(MyBase.Tables("LorvoVexNavTwrrHst"),DsProGenBo.LorvoVexNavTwrrHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexNavTwrrHst) Is Nothing) Then
                    Me.tableLorvoVexNavTwrrHst.InitVars
                End If
            End If
            ' If this table is present, its InitVars runs only after the tables in every block
            ' above have been handled in this call.
            Me.tablespUpdateTrnDefLCDNCDMatDate = CType(MyBase.Tables("spUpdateTrnDefLCDNCDMatDate"),DsProGenBo.spUpdateTrnDefLCDNCDMatDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdateTrnDefLCDNCDMatDate) Is Nothing) Then
                    Me.tablespUpdateTrnDefLCDNCDMatDate.InitVars
                End If
            End If
            ' A table that is absent leaves this field Nothing. Code that reads the field later
            ' has to allow for that.
            Me.tablesp_BoHoldingCheck = CType(MyBase.Tables("sp_BoHoldingCheck"),DsProGenBo.sp_BoHoldingCheckDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_BoHoldingCheck) Is Nothing) Then
                    Me.tablesp_BoHoldingCheck.InitVars
                End If
            End If
            ' The "pv_" start is kept whole in the string and in the names that come from it.
            Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(MyBase.Tables("pv_LorvoVexPositionTrnSelectUnSettleTrn"),DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn) Is Nothing) Then
                    Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.InitVars
                End If
            End If
            ' "spFOAAATrnBatchProcessCSH" further down shares this start. It is a separate table,
            ' bound in its own block.
            Me.tablespFOAAATrnBatchProcessEQTAvg = CType(MyBase.Tables("spFOAAATrnBatchProcessEQTAvg"),DsProGenBo.spFOAAATrnBatchProcessEQTAvgDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespFOAAATrnBatchProcessEQTAvg) Is Nothing) Then
                    Me.tablespFOAAATrnBatchProcessEQTAvg.InitVars
                End If
            End If
            ' Three blocks in this stretch share one leading part and differ in their endings.
            ' Each of the three is a separate lookup.
            Me.tablesp_BBG_ZALRORENTranCsh = CType(MyBase.Tables("sp_BBG_ZALRORENTranCsh"),DsProGenBo.sp_BBG_ZALRORENTranCshDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_BBG_ZALRORENTranCsh) Is Nothing) Then
                    Me.tablesp_BBG_ZALRORENTranCsh.InitVars
                End If
            End If
            ' The field here is refreshed on every call. A table removed from the set since the
            ' last call leaves it Nothing now.
            Me.tablesp_CYSATIX_DailyPosition = CType(MyBase.Tables("sp_CYSATIX_DailyPosition"),DsProGenBo.sp_CYSATIX_DailyPositionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CYSATIX_DailyPosition) Is Nothing) Then
                    Me.tablesp_CYSATIX_DailyPosition.InitVars
                End If
            End If
            ' An exception in this table's InitVars would stop the method before the blocks below
            ' run.
            Me.tablesp_RENNOTIA_DailyTransaction = CType(MyBase.Tables("sp_RENNOTIA_DailyTransaction"),DsProGenBo.sp_RENNOTIA_DailyTransactionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_RENNOTIA_DailyTransaction) Is Nothing) Then
                    Me.tablesp_RENNOTIA_DailyTransaction.InitVars
                End If
            End If
            ' This ending is the longest of the three that share this start. Only an exact match
            ' binds it.
            Me.tablesp_BBG_ZALRORENTranBndEqtCis = CType(MyBase.Tables("sp_BBG_ZALRORENTranBndEqtCis"),DsProGenBo.sp_BBG_ZALRORENTranBndEqtCisDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_BBG_ZALRORENTranBndEqtCis) Is Nothing) Then
                    Me.tablesp_BBG_ZALRORENTranBndEqtCis.InitVars
                End If
            End If
            ' Worked case: suppose only the "...TranCis" table of the three is present. Its field
            ' is bound, and the other two fields become Nothing in this call.
            Me.tablesp_BBG_ZALRORENTranCis = CType(MyBase.Tables("sp_BBG_ZALRORENTranCis"),DsProGenBo.sp_BBG_ZALRORENTranCisDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_BBG_ZALRORENTranCis) Is Nothing) Then
                    Me.tablesp_BBG_ZALRORENTranCis.InitVars
                End If
            End If
            ' This table name itself begins with an underscore. The lookup string keeps it, while
            ' the field and class names add their usual prefix and suffix around it.
            Me.table_RadarAuditTrn = CType(MyBase.Tables("_RadarAuditTrn"),DsProGenBo._RadarAuditTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.table_RadarAuditTrn) Is Nothing) Then
                    ' The field name here is "table_RadarAuditTrn". When renaming, keep the
                    ' underscore that comes from the table name.
                    Me.table_RadarAuditTrn.InitVars
                End If
            End If
            ' This shorter "spRoll" name is distinct from "spRollByProduct" above and
            ' "spRollPendingList" below. The lookup needs the whole string.
            Me.tablespRollTB = CType(MyBase.Tables("spRollTB"),DsProGenBo.spRollTBDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespRollTB) Is Nothing) Then
                    Me.tablespRollTB.InitVars
                End If
            End If
            ' This name and the next both begin with "sp_Update". They are separate tables, each
            ' with its own InitVars call.
            Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(MyBase.Tables("sp_UpdateRatingStageFrmBPAMStatic"),DsProGenBo.sp_UpdateRatingStageFrmBPAMStaticDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UpdateRatingStageFrmBPAMStatic) Is Nothing) Then
                    Me.tablesp_UpdateRatingStageFrmBPAMStatic.InitVars
                End If
            End If
            ' A missing table here affects only this field. The other update tables are bound as
            ' found.
            Me.tablesp_UpdateBNDStagePdfHst = CType(MyBase.Tables("sp_UpdateBNDStagePdfHst"),DsProGenBo.sp_UpdateBNDStagePdfHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_UpdateBNDStagePdfHst) Is Nothing) Then
                    Me.tablesp_UpdateBNDStagePdfHst.InitVars
                End If
            End If
            ' "GEN" is one more holding variant in the "pvLorvoVexPositionMstHstSelectCurrent..."
            ' group. Each member of that group has its own lookup.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectCurrentGENHolding"),DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding) Is Nothing) Then
                    Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.InitVars
                End If
            End If
            ' This "UTF" member closes the "sp_EodPriceCheck" family. Like the others, it is found
            ' only by its full name.
            Me.tablesp_EodPriceCheckUTF = CType(MyBase.Tables("sp_EodPriceCheckUTF"),DsProGenBo.sp_EodPriceCheckUTFDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EodPriceCheckUTF) Is Nothing) Then
                    Me.tablesp_EodPriceCheckUTF.InitVars
                End If
            End If
            ' "sp_ClientViewTrans" and "sp_ClientViewListing" further down are separate tables
            ' with one shared start.
            Me.tablesp_ClientViewTrans = CType(MyBase.Tables("sp_ClientViewTrans"),DsProGenBo.sp_ClientViewTransDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_ClientViewTrans) Is Nothing) Then
                    Me.tablesp_ClientViewTrans.InitVars
                End If
            End If
            ' The lookup result is stored even when it is Nothing, so this field never keeps a
            ' table that has left the set.
            Me.tableaaServiceView = CType(MyBase.Tables("aaServiceView"),DsProGenBo.aaServiceViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaServiceView) Is Nothing) Then
                    Me.tableaaServiceView.InitVars
                End If
            End If
            ' This lookup and the one on "LorvoVexPositionMstHst" below bind whole-name matches only.
            ' Other tables whose names contain these strings are not affected.
            Me.tableLorvoVexPositionTrn = CType(MyBase.Tables("LorvoVexPositionTrn"),DsProGenBo.LorvoVexPositionTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexPositionTrn) Is Nothing) Then
                    Me.tableLorvoVexPositionTrn.InitVars
                End If
            End If
            Me.tableLorvoVexPositionMstHst = CType(MyBase.Tables("LorvoVexPositionMstHst"),DsProGenBo.LorvoVexPositionMstHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexPositionMstHst) Is Nothing) Then
                    Me.tableLorvoVexPositionMstHst.InitVars
                End If
            End If
            ' When initTable is True and this table is present, its InitVars runs only after both
            ' of the base-named tables just above have been handled.
            Me.tablepGetCurrentEquityHoldingByFIFO = CType(MyBase.Tables("pGetCurrentEquityHoldingByFIFO"),DsProGenBo.pGetCurrentEquityHoldingByFIFODataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetCurrentEquityHoldingByFIFO) Is Nothing) Then
                    Me.tablepGetCurrentEquityHoldingByFIFO.InitVars
                End If
            End If
            ' This name differs from "sp_GenAccountMovement" and "sp_AccMovementDtl" above, so
            ' this block binds only the table with exactly this name.
            Me.tablesp_AccountMovement = CType(MyBase.Tables("sp_AccountMovement"),DsProGenBo.sp_AccountMovementDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_AccountMovement) Is Nothing) Then
                    Me.tablesp_AccountMovement.InitVars
                End If
            End If
            ' "sp_AccountViewListing" here and "sp_ClientViewListing" next share their ending.
            ' Whole-name lookup keeps them apart.
            Me.tablesp_AccountViewListing = CType(MyBase.Tables("sp_AccountViewListing"),DsProGenBo.sp_AccountViewListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_AccountViewListing) Is Nothing) Then
                    Me.tablesp_AccountViewListing.InitVars
                End If
            End If
            ' Worked case: suppose the set holds "sp_AccountViewListing" but not this table. The
            ' block above binds its field, and this field becomes Nothing.
            Me.tablesp_ClientViewListing = CType(MyBase.Tables("sp_ClientViewListing"),DsProGenBo.sp_ClientViewListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_ClientViewListing) Is Nothing) Then
                    Me.tablesp_ClientViewListing.InitVars
                End If
            End If
            ' This block depends on no other field and changes no other field.
            Me.tablepLorvoVexPositionTrnCountTranByVoucherID = CType(MyBase.Tables("pLorvoVexPositionTrnCountTranByVoucherID"),DsProGenBo.pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexPositionTrnCountTranByVoucherID) Is Nothing) Then
                    Me.tablepLorvoVexPositionTrnCountTranByVoucherID.InitVars
                End If
            End If
            ' This name and the next share a long start and differ only at the end. Each needs its
            ' exact string.
            Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding = CType(MyBase.Tables("sp_SELDALIXGenerateTrnClientAvailableHolding"),DsProGenBo.sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding) Is Nothing) Then
                    Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.InitVars
                End If
            End If
            ' If only one of this pair is present, only that one is bound and initialised. The
            ' other field becomes Nothing.
            Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD = CType(MyBase.Tables("sp_SELDALIXGenerateTrnClientHoldingEOD"),DsProGenBo.sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD) Is Nothing) Then
                    Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.InitVars
                End If
            End If
            ' The cast and the InitVars call follow the same rules here as in every other block.
            Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate = CType(MyBase.Tables("sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate"),DsProGenBo.sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate) Is Nothing) Then
                    Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate.InitVars
                End If
            End If
            ' The three "FENNODEX_AIMS_" tables here are looked up one by one. Any of them may be
            ' absent, and the others still bind.
            Me.tableFENNODEX_AIMS_NAV = CType(MyBase.Tables("FENNODEX_AIMS_NAV"),DsProGenBo.FENNODEX_AIMS_NAVDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFENNODEX_AIMS_NAV) Is Nothing) Then
                    Me.tableFENNODEX_AIMS_NAV.InitVars
                End If
            End If
            ' This is the second of the three tables with that shared prefix. The third comes
            ' after the journal-entry pair.
            Me.tableFENNODEX_AIMS_TSCF = CType(MyBase.Tables("FENNODEX_AIMS_TSCF"),DsProGenBo.FENNODEX_AIMS_TSCFDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFENNODEX_AIMS_TSCF) Is Nothing) Then
                    Me.tableFENNODEX_AIMS_TSCF.InitVars
                End If
            End If
            ' "SELDALIX_GetCNDNJournalEntries" and its "_BankInterest" variant below are separate
            ' tables. The shorter name does not match the longer one.
            Me.tableSELDALIX_GetCNDNJournalEntries = CType(MyBase.Tables("SELDALIX_GetCNDNJournalEntries"),DsProGenBo.SELDALIX_GetCNDNJournalEntriesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GetCNDNJournalEntries) Is Nothing) Then
                    Me.tableSELDALIX_GetCNDNJournalEntries.InitVars
                End If
            End If
            ' Worked case: suppose the set holds only this longer "_BankInterest" table. The
            ' shorter-named field above becomes Nothing and this one is bound.
            Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest = CType(MyBase.Tables("SELDALIX_GetCNDNJournalEntries_BankInterest"),DsProGenBo.SELDALIX_GetCNDNJournalEntries_BankInterestDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest) Is Nothing) Then
                    Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.InitVars
                End If
            End If
            ' This third table of the prefix group is bound after the journal-entry pair. Where it
            ' sits in the method does not link it to the other two.
            Me.tableFENNODEX_AIMS_CAVC = CType(MyBase.Tables("FENNODEX_AIMS_CAVC"),DsProGenBo.FENNODEX_AIMS_CAVCDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFENNODEX_AIMS_CAVC) Is Nothing) Then
                    Me.tableFENNODEX_AIMS_CAVC.InitVars
                End If
            End If
            ' "spRollPendingList" joins the other "spRoll" names above as its own separate lookup.
            Me.tablespRollPendingList = CType(MyBase.Tables("spRollPendingList"),DsProGenBo.spRollPendingListDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespRollPendingList) Is Nothing) Then
                    Me.tablespRollPendingList.InitVars
                End If
            End If
            ' This shorter "LorvoVexMasterExt" name is bound here, well after its "Hst"
            ' counterpart. The order does not change what either field receives.
            Me.tableLorvoVexMasterExt = CType(MyBase.Tables("LorvoVexMasterExt"),DsProGenBo.LorvoVexMasterExtDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexMasterExt) Is Nothing) Then
                    Me.tableLorvoVexMasterExt.InitVars
                End If
            End If
            ' This is the "CSH" variant of "spFOAAATrnBatchProcessEQTAvg" above. It is a separate
            ' table with its own field.
            Me.tablespFOAAATrnBatchProcessCSH = CType(MyBase.Tables("spFOAAATrnBatchProcessCSH"),DsProGenBo.spFOAAATrnBatchProcessCSHDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespFOAAATrnBatchProcessCSH) Is Nothing) Then
                    Me.tablespFOAAATrnBatchProcessCSH.InitVars
                End If
            End If
            ' An absent table here leaves only this field Nothing. Later blocks run as usual.
            Me.tablesp_CheckPendingSettlement = CType(MyBase.Tables("sp_CheckPendingSettlement"),DsProGenBo.sp_CheckPendingSettlementDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CheckPendingSettlement) Is Nothing) Then
                    Me.tablesp_CheckPendingSettlement.InitVars
                End If
            End If
            ' The table name contains a hyphen, which an identifier cannot hold. That is why the
            ' field and class use an underscore and a leading underscore instead. The string must
            ' keep the hyphen: a lookup for "SELDALIX_GenerateEODTrialBalance" would not find this
            ' table and would leave the field Nothing without an error.
            Me._tableSELDALIX_GenerateEODTrialBalance = CType(MyBase.Tables("SELDALIX-GenerateEODTrialBalance"),DsProGenBo._SELDALIX_GenerateEODTrialBalanceDataTable)
            If (initTable = true) Then
                If (Not (Me._tableSELDALIX_GenerateEODTrialBalance) Is Nothing) Then
                    ' The field here starts with an underscore. A search for
                    ' "tableSELDALIX_GenerateEODTrialBalance" without that underscore will not
                    ' find where it is bound.
                    Me._tableSELDALIX_GenerateEODTrialBalance.InitVars
                End If
            End If
            ' The "SELDALIX_GenerateEOD..." tables from here to the end are each bound on their
            ' own. A missing one leaves only its own field Nothing.
            Me.tableSELDALIX_GenerateEODTransaction = CType(MyBase.Tables("SELDALIX_GenerateEODTransaction"),DsProGenBo.SELDALIX_GenerateEODTransactionDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GenerateEODTransaction) Is Nothing) Then
                    Me.tableSELDALIX_GenerateEODTransaction.InitVars
                End If
            End If
            ' If this table's InitVars throws, the two remaining blocks do not run, and their
            ' fields keep their values from before the call.
            Me.tableSELDALIX_GenerateEODHoldingPosition = CType(MyBase.Tables("SELDALIX_GenerateEODHoldingPosition"),DsProGenBo.SELDALIX_GenerateEODHoldingPositionDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GenerateEODHoldingPosition) Is Nothing) Then
                    Me.tableSELDALIX_GenerateEODHoldingPosition.InitVars
                End If
            End If
            ' This name uses "Get" rather than "GenerateEOD" but is handled the same way as its
            ' neighbours.
            Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(MyBase.Tables("SELDALIX_GetWrapFeeJournalEntries"),DsProGenBo.SELDALIX_GetWrapFeeJournalEntriesDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GetWrapFeeJournalEntries) Is Nothing) Then
                    Me.tableSELDALIX_GetWrapFeeJournalEntries.InitVars
                End If
            End If
            ' This is the last block. The method returns without reporting which tables were
            ' found, so callers must test each field for Nothing themselves.
            Me.tableSELDALIX_GenerateEODManualJournal = CType(MyBase.Tables("SELDALIX_GenerateEODManualJournal"),DsProGenBo.SELDALIX_GenerateEODManualJournalDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSELDALIX_GenerateEODManualJournal) Is Nothing) Then
                    Me.tableSELDALIX_GenerateEODManualJournal.InitVars
                End If
            End If
        End Sub
        
    End Class
    
End Namespace
