Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        
        ''' <summary>
        ''' Signature for handlers of row changes on BoAAAGLAssetFinGrpCalsavo rows. The sender
        ''' arrives typed as Object, so a handler that needs the owning table must cast it; the e
        ''' argument bundles the affected row with its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGLAssetFinGrpCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for BoAAAGLChartCalsavo row changes. It is nested in the partial dataset class,
        ''' so outside code names it through dsCALSAVOAccounting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGLChartCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGLChartCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler shape for BoAAAGLMapLibraryCalsavo row changes. Subscribers read e.Row and
        ''' e.Action rather than a table-wide notice.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGLMapLibraryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGLMapLibraryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type whose argument class is defined further down in this file. Its e only ever
        ''' holds the row and action given to that class's constructor.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GetFundBizDateBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFundBizDateBankBalanceRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for LorvoVexFeeAccrualCalsavo row changes. Like its siblings, it returns
        ''' nothing, so a handler cannot report a result back through the call.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type paired with the LorvoVexFeeAccrualEOMHstRowChangeEvent class below. Its e
        ''' exposes only a read-only row reference and action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualEOMHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualEOMHstRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for LorvoVexFeeAccrualEOMTmpPmt row changes. Sender is Object, and the row
        ''' comes through e.Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for LorvoVexFeeAccrualTempTrn row changes. It follows the same
        ''' sender-plus-args pattern as every delegate in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualTempTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualTempTrnRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for LorvoVexFeeAccrualTrnHst row changes. Any method taking (Object,
        ''' LorvoVexFeeAccrualTrnHstRowChangeEvent) and returning nothing can be bound to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for LorvoVexFeeAccrualTypeCalsavo row changes. Handlers should branch on
        ''' e.Action, since one delegate covers adds, edits and deletes alike.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexFeeAccrualTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for LorvoVexWrapFeeAccrualHst row changes. It is distinct from the _FundList
        ''' variant two lines down, whose argument type differs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexWrapFeeAccrualHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexWrapFeeAccrualHstRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for the _FundList table variant. Its argument class is defined in this file
        ''' and carries a LorvoVexWrapFeeAccrualHst_FundListRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexWrapFeeAccrualHst_FundListRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for LorvoVexWrapFeeAccrualTmpPmt row changes. Its parameters are passed ByVal,
        ''' so a handler cannot swap the row or args the caller holds.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for aaDORDAVIOAssetClassCalsavo row changes. e.Row is typed to that
        ''' table's row class, so no cast is needed to read its columns.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAssetClassCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAssetClassCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDORDAVIOBankAccountCalsavo row changes. It is a separate type from the
        ''' ...Sql variant next, so the two cannot be assigned to each other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOBankAccountCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBankAccountCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for the aaDORDAVIOBankAccountCalsavoSql row class. It keeps the usual
        ''' (sender, e) pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDORDAVIOFinGrouping1Calsavo row changes. It is one of the four grouping
        ''' handlers that differ only in their argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFinGrouping1CalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for aaDORDAVIOFinGrouping2Calsavo row changes. Its shape is the same as the
        ''' neighbouring grouping delegates.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFinGrouping2CalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDORDAVIOFinGrouping3Calsavo row changes. Handlers receive the sender and
        ''' a typed row/action pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFinGrouping3CalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for the unnumbered aaDORDAVIOFinGroupingCalsavo rows. Take care not to
        ''' confuse it with the numbered 1–3 variants above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFinGroupingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFinGroupingCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDORDAVIOFinancialInstCalsavo row changes. Sender is Object, and e carries
        ''' the row and DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFinancialInstCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFinancialInstCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for aaDORDAVIOPaymentModeCalsavo row changes. It is separate from the
        ''' paaDORDAVIOPaymentModeCalsavoLookUp delegate further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOPaymentModeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDORDAVIOSettlementCodeCalsavo row changes. It follows the same
        ''' two-parameter pattern used throughout the class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSettlementCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSettlementCodeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for fn_GetMstAccGLCode rows. Its e exposes the typed row so a handler can
        ''' read its columns directly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetMstAccGLCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetMstAccGLCodeRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for fn_GetSettAccGLCode row changes. It is the settlement counterpart of the
        ''' fn_ handlers beside it, differing only in argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetSettAccGLCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetSettAccGLCodeRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for fn_GetTrnAccGLCode row changes. It carries the usual sender plus
        ''' row/action argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetTrnAccGLCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetTrnAccGLCodeRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for pBoAAAGLChartCalsavoSelectForMJ row changes. It is independent of the
        ''' BoAAAGLChartCalsavo delegate, because the row classes differ.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAGLChartCalsavoSelectForMJRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for pBoAAAGLChartCalsavoSelectRecCntBlockCnt rows. Handlers branch on
        ''' e.Action to tell the kinds of change apart.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for pGetAutoWrapFeePaymentData row changes. It has the same shape as the other
        ''' handlers in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetAutoWrapFeePaymentDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetAutoWrapFeePaymentDataRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for paaDORDAVIOBankAccCalsavoLookupByPaymentEntity rows. Note the
        ''' "BankAcc" spelling, which distinguishes it from the SelectByPaymentEntity delegate
        ''' below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for paaDORDAVIOBankAccountCalsavoSelectBankGL row changes. Sender is Object;
        ''' the typed row comes through e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity rows. It cannot
        ''' stand in for the LookupByPaymentEntity handler, because the argument types differ.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for paaDORDAVIOPaymentModeCalsavoLookUp row changes. Its argument carries both
        ''' the row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate rows. It is separate
        ''' from the LorvoVexFeeAccrualEOMHst handler, which uses its own argument class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate row changes. It has the
        ''' same (Object, args) shape as every delegate here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for spAutoWrapFeeSetOff row changes. Handlers read e.Row for the
        ''' values and e.Action for the kind of change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spAutoWrapFeeSetOffRowChangeEventHandler(ByVal sender As Object, ByVal e As spAutoWrapFeeSetOffRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for spCreateBankInterestMonthEnd row changes. It follows the same
        ''' sender-plus-typed-args pattern.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateBankInterestMonthEndRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateBankInterestMonthEndRowChangeEvent)
        
        ''' <summary>
        ''' Handler type whose argument class, spCreateFeeAccrualJournalRowChangeEvent, is defined
        ''' in this file. It is distinct from the PMEOM variants that follow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateFeeAccrualJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateFeeAccrualJournalRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for spCreateFeeAccrualJournalPMEOM row changes. Its name differs from the next
        ''' delegate only in word order, so check the argument type when wiring it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateFeeAccrualJournalPMEOMRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateFeeAccrualJournalPMEOMRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spCreateFeeAccrualPMEOMPmtJournal row changes. It cannot be used
        ''' interchangeably with the PMEOM delegate above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateFeeAccrualPMEOMPmtJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent)
        
        ''' <summary>
        ''' Delegate paired with the spCreateMarginInterestJournalRowChangeEvent class defined
        ''' below. Its e yields that row and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateMarginInterestJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateMarginInterestJournalRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for spCreateWrapFeeAccrualJournal row changes. Sender is Object, and e
        ''' is the typed row/action pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateWrapFeeAccrualJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateWrapFeeAccrualJournalRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for spCreateWrapFeePmtJournal row changes. It shares the two-parameter,
        ''' no-result shape of every handler here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCreateWrapFeePmtJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As spCreateWrapFeePmtJournalRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spGenAdHocMJ row changes. Handlers should check e.Action before reading
        ''' e.Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenAdHocMJRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenAdHocMJRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for spRptDEWithDist row changes. It carries the usual sender and typed
        ''' argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRptDEWithDistRowChangeEventHandler(ByVal sender As Object, ByVal e As spRptDEWithDistRowChangeEvent)
        
        ''' <summary>
        ''' Handler type whose argument class is defined at the end of this file. That class carries
        ''' an spSELDALIXNonWrapNPRSCashTransferRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler(ByVal sender As Object, ByVal e As spSELDALIXNonWrapNPRSCashTransferRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for spWrapAccountForceSelling row changes. Its signature matches the other
        ''' handlers apart from the argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spWrapAccountForceSellingRowChangeEventHandler(ByVal sender As Object, ByVal e As spWrapAccountForceSellingRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for sp_GetGLItemCode row changes. Sender is Object; the row and action
        ''' come through e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetGLItemCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetGLItemCodeRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for sp_GetMstAccGLCode row changes. It is a different type from
        ''' fn_GetMstAccGLCodeRowChangeEventHandler, even though the names are close.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetMstAccGLCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMstAccGLCodeRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class GetFundBizDateBankBalanceRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the affected row as given to the constructor. It is never reassigned, so the
            ''' argument always reports that same row object.
            ''' </summary>
            Private eventRow As GetFundBizDateBankBalanceRow
            
            ''' <summary>
            ''' Records what happened to the row. DataRowAction is a System.Data enumeration whose
            ''' values include Add, Change, Delete, Commit, Rollback and Nothing.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both values with no checks. A Nothing row is kept and later handed back by
            ''' Row unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As GetFundBizDateBankBalanceRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs itself holds no data, so the whole payload lives in the two fields
                ' assigned next.
                MyBase.New
                ' Keeps a reference, not a copy. Edits made through e.Row by a handler reach the
                ' live dataset row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only, so handlers cannot replace the row that the event reports.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As GetFundBizDateBankBalanceRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' If this is Delete, and the row passed in is already in the Deleted state, its
            ''' current column values can no longer be read; check Action before touching Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action fixed at construction. The value never changes across
                    ' multiple handlers sharing this argument instance.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexFeeAccrualEOMHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the LorvoVexFeeAccrualEOMHst row given to the constructor. Nothing
            ''' below ever reassigns it.
            ''' </summary>
            Private eventRow As LorvoVexFeeAccrualEOMHstRow
            
            ''' <summary>
            ''' The change kind recorded for that row, as a System.Data DataRowAction value.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any row and action, including a Nothing row or DataRowAction.Nothing, and
            ''' stores them without validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexFeeAccrualEOMHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stores a reference to the row, so column edits made by a handler reach the
                ' dataset row itself.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposed read-only, so every handler of the same event sees the same row instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexFeeAccrualEOMHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers branch on this value; for example, Add means the row is new, and Change
            ''' means existing values were edited.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexWrapFeeAccrualHst_FundListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference for the _FundList table variant, set only in the constructor.
            ''' </summary>
            Private eventRow As LorvoVexWrapFeeAccrualHst_FundListRow
            
            ''' <summary>
            ''' Action value paired with that row, fixed at construction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments as given. Nothing is checked or copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexWrapFeeAccrualHst_FundListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' A shared reference: a handler writing to e.Row changes the live
                ' LorvoVexWrapFeeAccrualHst_FundListRow.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only accessor; handlers can read and edit the row but cannot substitute
            ''' another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexWrapFeeAccrualHst_FundListRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Use this to tell adds, edits and deletes apart before reading columns from Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateFeeAccrualJournalRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the spCreateFeeAccrualJournal row whose change is being reported.
            ''' </summary>
            Private eventRow As spCreateFeeAccrualJournalRow
            
            ''' <summary>
            ''' Kind of change applied to that row, from the DataRowAction enumeration.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action and stores them as given; a Nothing row passes straight
            ''' through to Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateFeeAccrualJournalRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the caller's row reference, so the argument adds no copy or snapshot.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row. It is Nothing only if Nothing was passed to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spCreateFeeAccrualJournalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action, for example Delete when the row is being removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateMarginInterestJournalRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference for the spCreateMarginInterestJournal change, assigned once in the
            ''' constructor.
            ''' </summary>
            Private eventRow As spCreateMarginInterestJournalRow
            
            ''' <summary>
            ''' DataRowAction describing the change to that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action unvalidated; both are read back through the properties
            ''' below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateMarginInterestJournalRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Holds a reference, so changes to the row after the event is raised are visible
                ' through e.Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only typed accessor, so handlers can read its columns without casting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spCreateMarginInterestJournalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Check this before reading Row, because a Delete action may mean the row's current
            ''' values are gone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spSELDALIXNonWrapNPRSCashTransferRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the spSELDALIXNonWrapNPRSCashTransfer row that changed, set only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As spSELDALIXNonWrapNPRSCashTransferRow
            
            ''' <summary>
            ''' Change kind for that row, as a DataRowAction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts and stores both arguments as given, with no null or range check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spSELDALIXNonWrapNPRSCashTransferRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the caller's row reference rather than a copy of its values.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row stored at construction; it cannot be replaced by a handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spSELDALIXNonWrapNPRSCashTransferRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets one handler treat Add, Change and Delete of this row type differently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
