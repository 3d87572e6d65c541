Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        
        ''' <summary>
        ''' Any Sub with an Object first parameter and a BoAAACPExpoHstRowChangeEvent second can be
        ''' bound with AddressOf.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAACPExpoHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAACPExpoHstRowChangeEvent)
        
        ''' <summary>
        ''' Outside the class this is written DsProGenBo.BoAAACPExpoMstRowChangeEventHandler,
        ''' because it is nested.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAACPExpoMstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAACPExpoMstRowChangeEvent)
        
        ''' <summary>
        ''' Multicast: several handlers can share one instance and run in the order they were added.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAPHMExcelColRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMExcelColRowChangeEvent)
        
        ''' <summary>
        ''' An exception in one handler ends the invocation; handlers added after it are skipped.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAPHMTempTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMTempTrnRowChangeEvent)
        
        ''' <summary>
        ''' With Option Strict Off, a handler can late-bind calls on sender, so mistakes show up
        ''' only at run time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAPHMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMTrnRowChangeEvent)
        
        ''' <summary>
        ''' Relaxed conversion lets a parameterless Sub be attached when neither sender nor e is
        ''' needed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CheckRecordCountRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckRecordCountRowChangeEvent)
        
        ''' <summary>
        ''' Its e type, FENNODEX_AIMS_CAVCRowChangeEvent, is declared below and exposes the row plus
        ''' a DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_CAVCRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CAVCRowChangeEvent)
        
        ''' <summary>
        ''' Declared as a Sub, so handlers can pass results back only through objects they share
        ''' with the invoker.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_NAVRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_NAVRowChangeEvent)
        
        ''' <summary>
        ''' RemoveHandler works only with a delegate equal to the attached one, meaning the same
        ''' method on the same instance.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_TSCFRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_TSCFRowChangeEvent)
        
        ''' <summary>
        ''' Reassigning sender or e inside a handler is invisible to the caller, since both are
        ''' passed ByVal.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexAttributionWrkRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexAttributionWrkRowChangeEvent)
        
        ''' <summary>
        ''' Public visibility makes this signature usable by external handlers, so changing it
        ''' affects every one of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexCashFXAvgCostHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexCashFXAvgCostHstRowChangeEvent)
        
        ''' <summary>
        ''' Handlers run synchronously on the invoking thread.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexDailyTrialBalanceMstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDailyTrialBalanceMstRowChangeEvent)
        
        ''' <summary>
        ''' Invoking an unassigned variable of this type throws NullReferenceException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent)
        
        ''' <summary>
        ''' The GeneratedCode attribute is metadata only and does not change how handlers are
        ''' called.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexManualJournalTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexManualJournalTrnRowChangeEvent)
        
        ''' <summary>
        ''' LorvoVexMasterExtRowChangeEvent, declared further down, is the e type; handlers read
        ''' e.Row and e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexMasterExtRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexMasterExtRowChangeEvent)
        
        ''' <summary>
        ''' A lambda can be a handler, but detaching it later needs that same instance kept in a
        ''' variable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexMasterExtHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexMasterExtHstRowChangeEvent)
        
        ''' <summary>
        ''' [Delegate].Combine and [Delegate].Remove build or trim the invocation list of an
        ''' instance by hand.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexNavTwrrHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexNavTwrrHstRowChangeEvent)
        
        ''' <summary>
        ''' GetInvocationList splits an instance into single handlers, so each call can be wrapped
        ''' in its own Try.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionMstHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHstRowChangeEvent)
        
        ''' <summary>
        ''' An instance-method handler keeps its target object reachable while the delegate holding
        ''' it is referenced.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' A Shared method is also a valid handler; the delegate then has no target object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent)
        
        ''' <summary>
        ''' A delegate type with the same parameters is still a separate type and cannot be assigned
        ''' here without wrapping.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexSettlementTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexSettlementTrnRowChangeEvent)
        
        ''' <summary>
        ''' SELDALIX_GenerateEODHoldingPositionRowChangeEvent below inherits EventArgs, so a handler
        ''' may also declare e As EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GenerateEODHoldingPositionRowChangeEvent)
        
        ''' <summary>
        ''' Its e type, declared below, fixes row and action at construction, so handlers can only
        ''' read them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GenerateEODTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GenerateEODTransactionRowChangeEvent)
        
        ''' <summary>
        ''' Writing instance(sender, e) and instance.Invoke(sender, e) performs the same call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetCNDNJournalEntriesRowChangeEvent)
        
        ''' <summary>
        ''' SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent below supplies e; its Row and
        ''' Action are read-only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent)
        
        ''' <summary>
        ''' Only parameter types and order count for binding; the parameter names do not.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent)
        
        ''' <summary>
        ''' Relaxed conversion also accepts a handler whose e is declared As Object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TBCashFlagItemRowChangeEventHandler(ByVal sender As Object, ByVal e As TBCashFlagItemRowChangeEvent)
        
        ''' <summary>
        ''' The leading underscore is part of the identifier and must be written wherever the type
        ''' is referenced.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RadarAuditTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _RadarAuditTrnRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with the _SELDALIX_GenerateEODTrialBalanceRowChangeEvent class below; both names
        ''' begin with an underscore.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As _SELDALIX_GenerateEODTrialBalanceRowChangeEvent)
        
        ''' <summary>
        ''' A handler that depends on another handler's side effects must be attached after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Adding the same method twice makes it run twice per call; one RemoveHandler removes only
        ''' the last copy.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaServiceViewRowChangeEventHandler(ByVal sender As Object, ByVal e As aaServiceViewRowChangeEvent)
        
        ''' <summary>
        ''' sender is typed Object, so a handler needing a specific type must TryCast it and allow
        ''' for Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetCurrentEquityHoldingByFIFORowChangeEventHandler(ByVal sender As Object, ByVal e As pGetCurrentEquityHoldingByFIFORowChangeEvent)
        
        ''' <summary>
        ''' The signature names pGetLimitPercentageRowChangeEvent, so renaming that type requires
        ''' changing this line too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetLimitPercentageRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetLimitPercentageRowChangeEvent)
        
        ''' <summary>
        ''' Catching inside a handler is the only way to keep its failure from stopping the handlers
        ''' after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetMVFCByAssetClassRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetMVFCByAssetClassRowChangeEvent)
        
        ''' <summary>
        ''' A nested delegate type is independent of instances, so creating one needs no DsProGenBo
        ''' object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetTotFVByFundRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetTotFVByFundRowChangeEvent)
        
        ''' <summary>
        ''' AddressOf on an instance method captures that object at the moment of binding.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetTotFVByFundByDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetTotFVByFundByDateRowChangeEvent)
        
        ''' <summary>
        ''' Several threads can invoke one instance at once, and the delegate adds no locking around
        ''' handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetTrnTotFVCostByFundByDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetTrnTotFVCostByFundByDateRowChangeEvent)
        
        ''' <summary>
        ''' Instances are immutable: Combine and Remove return new instances and leave the original
        ''' unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent)
        
        ''' <summary>
        ''' Removing a handler that was never attached is not an error; the list stays as it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent)
        
        ''' <summary>
        ''' Removing the last handler yields Nothing, so a stored instance must be tested before it
        ''' is invoked directly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent)
        
        ''' <summary>
        ''' Under relaxed rules, handler parameter types may be wider than these, but not narrower.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent)
        
        ''' <summary>
        ''' The signature allows e to be Nothing, in which case a handler reading members of e
        ''' throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent)
        
        ''' <summary>
        ''' Reflection can read the GeneratedCode attribute on this type; invocation ignores it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent)
        
        ''' <summary>
        ''' The type holds no state of its own; state lives only in the targets bound into
        ''' instances.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent)
        
        ''' <summary>
        ''' A Function can be bound through relaxed conversion, and its return value is discarded.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent)
        
        ''' <summary>
        ''' A handler added during an invocation does not run in that invocation, because the call
        ''' keeps the list it started with.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent)
        
        ''' <summary>
        ''' Equals on two instances compares their invocation lists entry by entry, method and
        ''' target.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent)
        
        ''' <summary>
        ''' Because sender is Object, a value-type raiser is boxed when it is passed in.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent)
        
        ''' <summary>
        ''' The e type must exist under exactly this long name for the declaration to compile.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent)
        
        ''' <summary>
        ''' A handler written for another row-change delegate binds here only if its e parameter
        ''' type is compatible.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent)
        
        ''' <summary>
        ''' Every delegate type derives from MulticastDelegate, which exposes the same invocation
        ''' list members.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent)
        
        ''' <summary>
        ''' Invoking several combined handlers still returns nothing, as the Sub declaration
        ''' requires.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent)
        
        ''' <summary>
        ''' This is a distinct delegate type, so an EventHandler(Of T) variable cannot hold these
        ''' handlers directly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEvent)
        
        ''' <summary>
        ''' Attaching a handler from inside a running handler affects only later invocations.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent)
        
        ''' <summary>
        ''' Is compares instance identity, while Equals compares methods and targets.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent)
        
        ''' <summary>
        ''' A handler sees only what pLorvoVexPositionSettMasterDetailSelectRowChangeEvent itself
        ''' exposes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionSettMasterDetailSelectRowChangeEvent)
        
        ''' <summary>
        ''' Detaching a handler whose object is finished lets that object be collected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent)
        
        ''' <summary>
        ''' The delegate does not check sender; any value, Nothing included, reaches handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnCheckTranRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnCheckTranRowChangeEvent)
        
        ''' <summary>
        ''' Handlers attach either with AddHandler or by assigning AddressOf to a variable of this
        ''' type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnComBrokerExpRowChangeEvent)
        
        ''' <summary>
        ''' Combining handlers keeps this exact type, so a whole handler list fits in one variable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent)
        
        ''' <summary>
        ''' A handler must take both parameters or neither; relaxed conversion cannot drop just one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnFundBrokerExpRowChangeEvent)
        
        ''' <summary>
        ''' A method with ByRef parameters does not match this ByVal signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Calling DynamicInvoke instead of Invoke wraps handler exceptions in
        ''' TargetInvocationException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent)
        
        ''' <summary>
        ''' The Method and Target properties of an instance show which handler it holds.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnSelectSumGainsRowChangeEvent)
        
        ''' <summary>
        ''' The signature names pLorvoVexSettTranRowChangeEvent, so no other argument class can pass
        ''' through this type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexSettTranRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettTranRowChangeEvent)
        
        ''' <summary>
        ''' Each RemoveHandler looks for the last matching entry, so handlers can be removed in any
        ''' order.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettlementMasterDetailSelectRowChangeEvent)
        
        ''' <summary>
        ''' Two instances with the same handlers in a different order are unequal, because lists are
        ''' compared in sequence.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent)
        
        ''' <summary>
        ''' The delegate keeps no record of earlier calls, so a handler runs again each time it is
        ''' invoked.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent)
        
        ''' <summary>
        ''' pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent is the only argument type
        ''' passed to handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent)
        
        ''' <summary>
        ''' An exception a handler does not catch returns to the invoking code in the same call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pPriceChangeCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As pPriceChangeCheckRowChangeEvent)
        
        ''' <summary>
        ''' Context beyond sender and e must be captured by the handler, for example in a lambda
        ''' closure.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent)
        
        ''' <summary>
        ''' An attached lambda keeps every variable it captured alive for as long as it is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstExtHstRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstExtHstRowChangeEvent)
        
        ''' <summary>
        ''' The delegate does no conversion or checking of the arguments it passes on.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent)
        
        ''' <summary>
        ''' Being nested, the name is scoped to DsProGenBo, so the same name in other classes does
        ''' not clash.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent)
        
        ''' <summary>
        ''' It has the same shape as the Bid holding delegate above but is a different type; the two
        ''' are not interchangeable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent)
        
        ''' <summary>
        ''' Invocations are not replayed, so a handler added late misses calls made before it was
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent)
        
        ''' <summary>
        ''' One method can serve several of these delegate types only by being bound to each one
        ''' separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent)
        
        ''' <summary>
        ''' Checking the invocation list before an invocation shows whether any handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent)
        
        ''' <summary>
        ''' Handlers run in the order they were attached; the delegate applies no sorting or
        ''' priority.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent)
        
        ''' <summary>
        ''' An Async Sub can be bound here, but the code after its first Await runs after the
        ''' invocation has returned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent)
        
        ''' <summary>
        ''' Invocation is synchronous, so a handler that waits on the invoking thread deadlocks it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent)
        
        ''' <summary>
        ''' A handler that stores sender keeps the raiser alive for as long as it holds that
        ''' reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent)
        
        ''' <summary>
        ''' It has the same shape as the byStock delegate just above, yet the two remain distinct
        ''' types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent)
        
        ''' <summary>
        ''' A handler can detach itself during its own call; the current invocation still finishes
        ''' its original list.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent)
        
        ''' <summary>
        ''' An Event declared As this type gets AddHandler, RemoveHandler and RaiseEvent from the
        ''' language.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent)
        
        ''' <summary>
        ''' Under Option Strict Off, a call to a member sender lacks still compiles and fails at run
        ''' time with MissingMemberException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent)
        
        ''' <summary>
        ''' Like any VB delegate declaration, this type derives from MulticastDelegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent)
        
        ''' <summary>
        ''' When the handler is overloaded, AddressOf picks the overload that matches this
        ''' signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionTrnGetFWDTrnListRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent)
        
        ''' <summary>
        ''' Since the delegate has no return value, combining handlers never requires choosing
        ''' between their results.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent)
        
        ''' <summary>
        ''' Case does not matter in VB, but the name must otherwise be written exactly, including
        ''' the lower-case "by".
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent)
        
        ''' <summary>
        ''' The underscore after pv is part of the identifier, so pv_ and pv names refer to
        ''' different types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler(ByVal sender As Object, ByVal e As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent)
        
        ''' <summary>
        ''' An exception from an earlier handler means later handlers for this argument type miss
        ''' that call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler(ByVal sender As Object, ByVal e As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent)
        
        ''' <summary>
        ''' A handler that needs only sender must still declare e, unless it drops both parameters.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent)
        
        ''' <summary>
        ''' spFOAAATrnBatchProcessCSHRowChangeEvent below is the e type; its row and action are set
        ''' once, in its constructor.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spFOAAATrnBatchProcessCSHRowChangeEventHandler(ByVal sender As Object, ByVal e As spFOAAATrnBatchProcessCSHRowChangeEvent)
        
        ''' <summary>
        ''' AddressOf resolves the method at compile time, so renaming a handler breaks the binding
        ''' as a compile error.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler(ByVal sender As Object, ByVal e As spFOAAATrnBatchProcessEQTAvgRowChangeEvent)
        
        ''' <summary>
        ''' Two handlers on the same object are separate entries and can be removed separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spFOAAATrnProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spFOAAATrnProcessRowChangeEvent)
        
        ''' <summary>
        ''' An instance can be passed as an argument, so a caller can hand a handler to code that
        ''' attaches it elsewhere.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spFOAAATrnProcessMJRowChangeEventHandler(ByVal sender As Object, ByVal e As spFOAAATrnProcessMJRowChangeEvent)
        
        ''' <summary>
        ''' Handlers run one after another, so a change one makes to shared data is seen by the
        ''' next.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenCashFXAvgCostRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenCashFXAvgCostRowChangeEvent)
        
        ''' <summary>
        ''' The invoker continues only after the last handler returns; the call is not queued.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent)
        
        ''' <summary>
        ''' Storing an instance in a Shared field keeps its targets alive for as long as the field
        ''' holds it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetPortHoldingMatchRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetPortHoldingMatchRowChangeEvent)
        
        ''' <summary>
        ''' Delegate.CreateDelegate can build an instance from a method found at run time if the
        ''' signature matches.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRollByProductRowChangeEventHandler(ByVal sender As Object, ByVal e As spRollByProductRowChangeEvent)
        
        ''' <summary>
        ''' spRollPendingListRowChangeEvent, declared below, is the e type and exposes read-only Row
        ''' and Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRollPendingListRowChangeEventHandler(ByVal sender As Object, ByVal e As spRollPendingListRowChangeEvent)
        
        ''' <summary>
        ''' Same shape as its neighbours; only the e type, spRollTBRowChangeEvent, differs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRollTBRowChangeEventHandler(ByVal sender As Object, ByVal e As spRollTBRowChangeEvent)
        
        ''' <summary>
        ''' AddressOf needs access to the handler only where it is written, so Private handlers work
        ''' within their own class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spTransferFXGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As spTransferFXGainsRowChangeEvent)
        
        ''' <summary>
        ''' A fresh AddressOf on the same method and object equals the attached delegate, so it can
        ''' be used to remove it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdateMstByEventIDRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdateMstByEventIDRowChangeEvent)
        
        ''' <summary>
        ''' If e is Nothing, every handler receives Nothing and must check before using it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdateTrnDefLCDNCDMatDateRowChangeEvent)
        
        ''' <summary>
        ''' Handlers run inside the invoker's call stack, so the frames of their exceptions sit
        ''' above the invoker's.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spXenosFWDMaturityReconRowChangeEventHandler(ByVal sender As Object, ByVal e As spXenosFWDMaturityReconRowChangeEvent)
        
        ''' <summary>
        ''' Binding with AddressOf is checked against this signature at compile time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_AccMovementDtlRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_AccMovementDtlRowChangeEvent)
        
        ''' <summary>
        ''' It differs from the sp_AccMovementDtl delegate above only in its e type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_AccountMovementRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_AccountMovementRowChangeEvent)
        
        ''' <summary>
        ''' The delegate passes sender through as given; it neither sets nor checks it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_AccountViewListingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_AccountViewListingRowChangeEvent)
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so references in any casing resolve to this type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent)
        
        ''' <summary>
        ''' No other member of DsProGenBo may use this name, in any casing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BBG_ZALRORENTranCisRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BBG_ZALRORENTranCisRowChangeEvent)
        
        ''' <summary>
        ''' Combining Nothing with an instance returns that instance, so the first add to an empty
        ''' variable starts a list.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BBG_ZALRORENTranCshRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BBG_ZALRORENTranCshRowChangeEvent)
        
        ''' <summary>
        ''' The type is not generic, so variance rules do not apply; conversions rely only on VB
        ''' relaxed rules.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoHoldingCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoHoldingCheckRowChangeEvent)
        
        ''' <summary>
        ''' When invoked from a background thread, handlers run on that thread.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CYSATIX_DailyPositionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CYSATIX_DailyPositionRowChangeEvent)
        
        ''' <summary>
        ''' Removing other handlers during a call does not change which handlers run in that call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CheckInvalidTran_PriceThresHoldRowChangeEvent)
        
        ''' <summary>
        ''' sp_CheckPendingSettlementRowChangeEvent below inherits EventArgs, so a handler may
        ''' declare e As EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CheckPendingSettlementRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CheckPendingSettlementRowChangeEvent)
        
        ''' <summary>
        ''' The signature puts no limit on how often the invoker fires, so handlers must cope with
        ''' repeated calls.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ClientViewListingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ClientViewListingRowChangeEvent)
        
        ''' <summary>
        ''' An instance is an ordinary object and can be stored in a collection and invoked later.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ClientViewTransRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ClientViewTransRowChangeEvent)
        
        ''' <summary>
        ''' Despite its long name, it differs from its neighbours only in its e type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent)
        
        ''' <summary>
        ''' Removing a handler that is not found leaves the list unchanged and raises no error.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodCurveCheckDCFRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodCurveCheckDCFRowChangeEvent)
        
        ''' <summary>
        ''' It is a separate type from the DCI delegate below, so each needs its own handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodExchangeCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodExchangeCheckRowChangeEvent)
        
        ''' <summary>
        ''' A Sub whose second parameter is Object also binds, through widening to Object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodExchangeCheckDCIRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodExchangeCheckDCIRowChangeEvent)
        
        ''' <summary>
        ''' A Function bound here through relaxed conversion runs only for its side effects.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodLCDCheckBNDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodLCDCheckBNDRowChangeEvent)
        
        ''' <summary>
        ''' Apart from throwing, a handler has no way to stop later handlers from running.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPYTMCheckBNDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPYTMCheckBNDRowChangeEvent)
        
        ''' <summary>
        ''' Two variables of this type hold independent handler lists.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckRowChangeEvent)
        
        ''' <summary>
        ''' This is a different type from sp_EodPriceCheckRowChangeEventHandler above, so their
        ''' handlers are attached separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckBNDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckBNDRowChangeEvent)
        
        ''' <summary>
        ''' Only GeneratedCode is applied here, not DebuggerNonUserCode, so the debugger steps into
        ''' it normally.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckDCFRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckDCFRowChangeEvent)
        
        ''' <summary>
        ''' Instances are immutable, so sharing one across threads never changes its list during a
        ''' call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckDLNRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckDLNRowChangeEvent)
        
        ''' <summary>
        ''' Exceptions from handlers go straight back to the invoker, one at a time; they are not
        ''' collected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckIRSRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckIRSRowChangeEvent)
        
        ''' <summary>
        ''' A handler that invokes this same delegate again recurses, and nothing here prevents
        ''' that.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodPriceCheckUTFRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodPriceCheckUTFRowChangeEvent)
        
        ''' <summary>
        ''' Despite the Main suffix in its name, the signature is the same two-parameter Sub.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodValMethod_MainRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodValMethod_MainRowChangeEvent)
        
        ''' <summary>
        ''' Assigning a new value to a variable of this type replaces its whole list, dropping
        ''' earlier handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodZeroPriceCheckPDTRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodZeroPriceCheckPDTRowChangeEvent)
        
        ''' <summary>
        ''' AddressOf Me.Method and a lambda calling Me.Method are different delegates; each removes
        ''' only its own kind.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenAccountMovementRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenAccountMovementRowChangeEvent)
        
        ''' <summary>
        ''' sp_GetBloombergIntegrationPositionRowChangeEvent always arrives as the second argument,
        ''' after sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetBloombergIntegrationPositionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetBloombergIntegrationPositionRowChangeEvent)
        
        ''' <summary>
        ''' To bind to both this and the FinYearStart delegate, one handler would need e declared
        ''' loosely, for example As Object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetFinYearEndRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetFinYearEndRowChangeEvent)
        
        ''' <summary>
        ''' Counterpart of the FinYearEnd delegate above: identical shape, distinct type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetFinYearStartRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetFinYearStartRowChangeEvent)
        
        ''' <summary>
        ''' Within one invocation, handlers run one after another, not in parallel.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetMstDistinctByFundStockMasterIDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMstDistinctByFundStockMasterIDRowChangeEvent)
        
        ''' <summary>
        ''' The delegate has no timeout, so a handler that never returns stalls the invoker.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetRebateAmtListRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetRebateAmtListRowChangeEvent)
        
        ''' <summary>
        ''' A handler attached to several instances of this type runs once for each instance
        ''' invoked.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RENNOTIA_DailyTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RENNOTIA_DailyTransactionRowChangeEvent)
        
        ''' <summary>
        ''' A handler whose parameters widen from Object and this e type binds; narrower parameter
        ''' types do not.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent)
        
        ''' <summary>
        ''' Its name differs from the AvailableHolding delegate above only in its suffix, yet the
        ''' two are separate types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent)
        
        ''' <summary>
        ''' A handler may be Private in the class that attaches it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_SYSAccCheckingToolRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_SYSAccCheckingToolRowChangeEvent)
        
        ''' <summary>
        ''' The signature allows sender to be Nothing, so a handler that uses it has to test it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_TaxGainsDisposalByFundRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_TaxGainsDisposalByFundRowChangeEvent)
        
        ''' <summary>
        ''' A field of this type is Nothing until the first handler is combined into it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UpdateAccTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UpdateAccTypeRowChangeEvent)
        
        ''' <summary>
        ''' Members of sp_UpdateBNDStagePdfHstRowChangeEvent are everything a handler can read from
        ''' e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UpdateBNDStagePdfHstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UpdateBNDStagePdfHstRowChangeEvent)
        
        ''' <summary>
        ''' A lambda assigned to this type gets its parameter types inferred from this signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent)
        
        ''' <summary>
        ''' GetInvocationList, with each entry's Target and Method, lists what is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UpdateStockCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UpdateStockCodeRowChangeEvent)
        
        ''' <summary>
        ''' The v_ prefix is just part of the name and has no effect at run time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_LorvoVexDailyTBMstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_LorvoVexDailyTBMstRowChangeEvent)
        
        ''' <summary>
        ''' Types with v_ and pv names are distinct even where the rest of the name is alike.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_LorvoVexPositionMstHstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_LorvoVexPositionMstHstRowChangeEvent)
        
        ''' <summary>
        ''' Handlers here receive v_LorvoVexPositionTrnRowChangeEvent, not the LorvoVexPositionTrn
        ''' argument type above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_LorvoVexPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As v_LorvoVexPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' Like the others, its e type, v_LorvoVexSettlementTrnReversalRowChangeEvent, is the
        ''' handler's second parameter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_LorvoVexSettlementTrnReversalRowChangeEventHandler(ByVal sender As Object, ByVal e As v_LorvoVexSettlementTrnReversalRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FENNODEX_AIMS_CAVCRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Set only by the constructor; with no setter, Row returns this same reference for the
            ''' instance's whole life.
            ''' </summary>
            Private eventRow As FENNODEX_AIMS_CAVCRow
            
            ''' <summary>
            ''' Kind of change as a System.Data.DataRowAction value, for example Add, Change or
            ''' Delete.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this constructor while Just My Code
            ''' is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FENNODEX_AIMS_CAVCRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the System.EventArgs constructor before the fields are filled in.
                MyBase.New
                ' There is no null check, so passing Nothing makes Row return Nothing later.
                Me.eventRow = row
                ' Enums are not range-checked, so any DataRowAction value, even an undefined one,
                ' is stored as given.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only: a handler can read the row but cannot point the argument at another one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FENNODEX_AIMS_CAVCRow
                Get
                    ' Returns the stored reference as is on every read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Comparing with a member, for example Action = DataRowAction.Delete, lets a handler
            ''' act on deletions only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the value fixed at construction; an argument built with
                    ' DataRowAction.Add reads Add every time.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexMasterExtRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so only this class reads it; together with eventAction it forms the fixed
            ''' pair the argument carries.
            ''' </summary>
            Private eventRow As LorvoVexMasterExtRow
            
            ''' <summary>
            ''' DataRowAction is a value type, so later changes to the caller's variable do not
            ''' reach this field.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Skipped by step-into while the debugger shows only user code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexMasterExtRow, ByVal action As Global.System.Data.DataRowAction)
                ' MyBase.New must be the first statement of a VB constructor, so the base
                ' initialisation runs before the assignments.
                MyBase.New
                ' Keeps whatever reference the caller passes, Nothing included.
                Me.eventRow = row
                ' Both fields are set before the constructor returns, so a handler never sees one
                ' without the other.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' There is no way to replace the row after construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexMasterExtRow
                Get
                    ' A plain field read with no side effects, so repeated reads are cheap and
                    ' consistent.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only view of the kind of change this argument describes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For an argument built with DataRowAction.Change, this returns Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GenerateEODHoldingPositionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Declared as SELDALIX_GenerateEODHoldingPositionRow, so handlers use it through that
            ''' type without a cast.
            ''' </summary>
            Private eventRow As SELDALIX_GenerateEODHoldingPositionRow
            
            ''' <summary>
            ''' Read only by the Action property below.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Declaring this constructor with parameters means the class has no parameterless
            ''' constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GenerateEODHoldingPositionRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base EventArgs initialisation, which has to come first.
                MyBase.New
                ' Captures the row reference supplied by the raiser.
                Me.eventRow = row
                ' After this line, the argument is complete.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Its return type matches the field exactly, so no conversion happens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GenerateEODHoldingPositionRow
                Get
                    ' Direct field return, with no computation or lookup.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration, so a test with And can look for a member
            ''' inside a combined value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action unchanged.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GenerateEODTransactionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private and written once; the two properties are the only way to read the argument's
            ''' state.
            ''' </summary>
            Private eventRow As SELDALIX_GenerateEODTransactionRow
            
            ''' <summary>
            ''' Paired with eventRow; the constructor sets both from its two parameters.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Named arguments are possible, for example New
            ''' SELDALIX_GenerateEODTransactionRowChangeEvent(action:=a, row:=r).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GenerateEODTransactionRow, ByVal action As Global.System.Data.DataRowAction)
                ' Initialises the EventArgs part of the object.
                MyBase.New
                ' Stored as given, with no validation.
                Me.eventRow = row
                ' Any DataRowAction value passed is kept as is.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Inheriting EventArgs lets this object be passed wherever an EventArgs is expected,
            ''' while Row keeps the typed access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GenerateEODTransactionRow
                Get
                    ' Returns the field set in the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers can switch on this value to separate added, changed and deleted rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the field set in the constructor, for example Delete when built with
                    ' DataRowAction.Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed to SELDALIX_GetCNDNJournalEntries_BankInterestRow; set once and read through
            ''' Row.
            ''' </summary>
            Private eventRow As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            
            ''' <summary>
            ''' The DataRowAction supplied at construction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are required, so every instance has a row and an action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs base initialisation.
                MyBase.New
                ' A Nothing row is stored as Nothing.
                Me.eventRow = row
                ' Stored as passed.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Without a setter, handlers see the row but cannot swap it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                Get
                    ' Returns the same reference on each read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The DataRowAction recorded when this argument was created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For New ...(r, DataRowAction.Commit), this returns Commit and Row returns r.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _SELDALIX_GenerateEODTrialBalanceRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The leading underscore in the row type name is part of the identifier and must be
            ''' kept.
            ''' </summary>
            Private eventRow As _SELDALIX_GenerateEODTrialBalanceRow
            
            ''' <summary>
            ''' Private storage behind the Action property.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Debugger stepping skips this constructor under Just My Code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow, ByVal action As Global.System.Data.DataRowAction)
                ' Calls the EventArgs constructor first.
                MyBase.New
                ' Saves the row exactly as the raiser passed it.
                Me.eventRow = row
                ' Saves the action; there is no default value to fall back on.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the row as _SELDALIX_GenerateEODTrialBalanceRow, keeping the underscore
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _SELDALIX_GenerateEODTrialBalanceRow
                Get
                    ' Returns the field as is.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only, so every handler in a chain sees the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the field as is.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnBatchProcessCSHRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row supplied at construction; no member changes it afterwards.
            ''' </summary>
            Private eventRow As spFOAAATrnBatchProcessCSHRow
            
            ''' <summary>
            ''' Action supplied at construction; no member changes it afterwards.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' There is no parameterless overload, so callers must supply both values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnBatchProcessCSHRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs initialisation, required as the first statement.
                MyBase.New
                ' The reference is kept without any check.
                Me.eventRow = row
                ' The enum value is kept without any range check.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed access to the spFOAAATrnBatchProcessCSHRow passed in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spFOAAATrnBatchProcessCSHRow
                Get
                    ' Returns what the constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The System.Data.DataRowAction recorded for this argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For an argument built with DataRowAction.Rollback, this returns Rollback.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spRollPendingListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' One of two Private fields; Row is its only reader.
            ''' </summary>
            Private eventRow As spRollPendingListRow
            
            ''' <summary>
            ''' Read only through Action; nothing else in the class touches it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Hidden from the debugger's step-into when only user code is shown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spRollPendingListRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the base EventArgs constructor.
                MyBase.New
                ' Nothing is accepted here and later returned by Row.
                Me.eventRow = row
                ' The action is stored exactly as passed.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Gives handlers the spRollPendingListRow without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spRollPendingListRow
                Get
                    ' Field read with no side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets a handler tell the kind of change apart, for example Add from Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns whatever value the constructor received.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CheckPendingSettlementRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row this argument reports; written once by the constructor.
            ''' </summary>
            Private eventRow As sp_CheckPendingSettlementRow
            
            ''' <summary>
            ''' The change kind reported with the row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' New sp_CheckPendingSettlementRowChangeEvent(r, DataRowAction.Delete) makes Row
            ''' return r and Action return Delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CheckPendingSettlementRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs setup comes first, as VB requires.
                MyBase.New
                ' The reference is kept as supplied.
                Me.eventRow = row
                ' Completes the row and action pair before any handler can see the object.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' No setter, so the row stays as constructed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CheckPendingSettlementRow
                Get
                    ' Returns the row the constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only access to the recorded DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action, for example Delete in the construction example
                    ' above.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
