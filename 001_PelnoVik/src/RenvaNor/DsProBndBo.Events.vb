Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        
        ''' <summary>
        ''' Any Sub taking an Object and a BoAAASPPIHstRowChangeEvent, in that order, can be bound
        ''' with AddressOf.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAASPPIHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAASPPIHstRowChangeEvent)
        
        ''' <summary>
        ''' Nested in DsProBndBo, so code outside the class names it
        ''' DsProBndBo.ECLDiminutionReportRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ECLDiminutionReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ECLDiminutionReportRowChangeEvent)
        
        ''' <summary>
        ''' Delegates are multicast: handlers added to one instance run in the order they were
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexDiminutionPriceHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDiminutionPriceHstRowChangeEvent)
        
        ''' <summary>
        ''' If a handler throws, handlers attached after it do not run and the exception reaches the
        ''' invoker.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoBondDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoBondDataRowChangeEvent)
        
        ''' <summary>
        ''' With Option Strict Off, calls on sender compile without a cast and are bound only at run
        ''' time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoRDListingDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoRDListingDataRowChangeEvent)
        
        ''' <summary>
        ''' Relaxed delegate conversion also accepts a handler that declares no parameters at all.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoREListingDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoREListingDataRowChangeEvent)
        
        ''' <summary>
        ''' The signature names SPPIPassFailReportRowChangeEvent directly, so renaming that type
        ''' means changing this line too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SPPIPassFailReportRowChangeEventHandler(ByVal sender As Object, ByVal e As SPPIPassFailReportRowChangeEvent)
        
        ''' <summary>
        ''' As a Sub, it gives handlers no way to return a result to the invoker.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGenerateShadowPortfolioRowChangeEventHandler(ByVal sender As Object, ByVal e As pGenerateShadowPortfolioRowChangeEvent)
        
        ''' <summary>
        ''' The attribute only records a tool name and version string; invocation is unaffected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdInvTypeCalcRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdInvTypeCalcRowChangeEvent)
        
        ''' <summary>
        ''' RemoveHandler detaches only a delegate equal to the one added: same method, same target
        ''' object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ECLUpdateMstSPPIRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ECLUpdateMstSPPIRowChangeEvent)
        
        ''' <summary>
        ''' Both parameters are ByVal, so a handler reassigning e does not change the invoker's
        ''' variable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodBndValuationCheckingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodBndValuationCheckingRowChangeEvent)
        
        ''' <summary>
        ''' Binding checks types and order only; handler parameter names need not be sender and e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetBndMstFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetBndMstFundViewRowChangeEvent)
        
        ''' <summary>
        ''' Being Public, the signature is usable from other assemblies, so changing it affects
        ''' their handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetBndMstStockViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetBndMstStockViewRowChangeEvent)
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, but invoking a Nothing delegate
        ''' variable throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_PSECL_UpdateMstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_PSECL_UpdateMstRowChangeEvent)
        
        ''' <summary>
        ''' Handlers run synchronously on the invoking thread, so a slow one delays the invoker.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RAMEclGenerateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RAMEclGenerateRowChangeEvent)
        
        ''' <summary>
        ''' The delegate passes arguments through unchanged; any filtering has to happen inside the
        ''' handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RPTMSTTRNDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RPTMSTTRNDetailsRowChangeEvent)
        
    End Class
End Namespace
