Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        
        ''' <summary>
        ''' Handlers of this type take the sender as Object, so they must cast it before use; e
        ''' arrives already typed as aaAAAAMLAsdfRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaAAAAMLAsdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaAAAAMLAsdfRowChangeEvent)
        
        ''' <summary>
        ''' Declared as Sub, so handlers return nothing; when several are attached, they run in the
        ''' order they were added.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAddressCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAddressCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' If one attached handler throws, the exception reaches the code that raised the
        ''' notification and handlers attached after it do not run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaControlPersonCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaControlPersonCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Nested in dsCALSAVOTran, so outside code names it
        ''' dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Same parameter shape as its neighbours, yet a separate type: an instance cannot be
        ''' assigned to a variable of another of these delegate types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaPrincipalCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaPrincipalCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A lambda such as Sub(s, ev) can be attached, with ev typed as
        ''' aaDORDAVIOAmlaRelatedPartiesRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaRelatedPartiesRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaRelatedPartiesRowChangeEvent)
        
        ''' <summary>
        ''' Under VB relaxed delegate conversion, a handler may omit both parameters when it needs
        ''' neither sender nor e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaTaggingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaTaggingCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Both parameters are ByVal, so reassigning sender or e inside a handler does not affect
        ''' the caller's references.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAmlaTaxPayerCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAmlaTaxPayerCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The GeneratedCodeAttribute is metadata only and changes nothing about how this delegate
        ''' is invoked.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' e is typed as aaDORDAVIOFundCalsavoExtRowChangeEvent, so a handler needs no cast to
        ''' reach it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoExtRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoExtRowChangeEvent)
        
        ''' <summary>
        ''' Invocation is synchronous: the code raising a notification of this type waits until
        ''' every attached handler returns.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Changing these parameter types breaks handler methods bound with AddressOf that no
        ''' longer convert to the new signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundGrpAssignCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundGrpAssignCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' sender is Object, so a handler shared across several sources must test its runtime type
        ''' before casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundGrpCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Attaching the same method twice makes it run twice per notification; each RemoveHandler
        ''' detaches only one occurrence.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A handler reached through this delegate runs on the thread that raises the notification,
        ''' not on a UI thread by itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSecurityCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSecurityCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Being Public, this type can be used by handler methods in any assembly that references
        ''' this one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOStrategyCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOStrategyCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Option Strict Off at the top of this file permits late binding here; handlers written
        ''' under Option Strict On still need an explicit cast on sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOStrategyStockCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOStrategyStockCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive e as
        ''' aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent or a subclass of
        ''' it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRowChangeEvent)
        
        ''' <summary>
        ''' Delegate equality compares target and method, so RemoveHandler with a fresh AddressOf of
        ''' the same method still detaches it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTaxPayerCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTaxPayerCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers declared with Handles instead of AddHandler must still fit this (Object,
        ''' paaDORDAVIOFundCalsavoListRowChangeEvent) shape, allowing for relaxed conversion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOFundCalsavoListRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOFundCalsavoListRowChangeEvent)
        
        ''' <summary>
        ''' For an instance-method handler, the delegate keeps its target object reachable until the
        ''' handler is removed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOFundCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOFundCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' A lambda stored in a variable of this type can later be passed to RemoveHandler to
        ''' detach that same instance.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOFundGrpCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOFundGrpCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Handlers attached through this delegate read e without casting because its type is fixed
        ''' as paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOSecurityCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' A multicast instance of this type returns nothing to the raiser, so handlers can report
        ''' back only by changing shared state or throwing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub RiskProfileQuestionRowChangeEventHandler(ByVal sender As Object, ByVal e As RiskProfileQuestionRowChangeEvent)
        
        ''' <summary>
        ''' The underscore in RiskProfileQuestion_Selection is part of the type name and must be
        ''' kept when referring to this delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub RiskProfileQuestion_SelectionRowChangeEventHandler(ByVal sender As Object, ByVal e As RiskProfileQuestion_SelectionRowChangeEvent)
        
        ''' <summary>
        ''' Instances are immutable: AddHandler builds a new combined delegate rather than changing
        ''' an existing one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetFundListByPrincipalNTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetFundListByPrincipalNTypeRowChangeEvent)
        
        ''' <summary>
        ''' VB name lookup is case-insensitive, so references to tbl_aaDORDAVIOFundCALSAVOAll in
        ''' different casing still bind to this delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tbl_aaDORDAVIOFundCALSAVOAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_aaDORDAVIOFundCALSAVOAllRowChangeEvent)
        
        ''' <summary>
        ''' This delegate and the one above have different e types, so one method serves both only
        ''' if its e parameter is typed Object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEvent)
        
        ''' <summary>
        ''' Detaching a handler that was never attached is a no-op for RemoveHandler and raises no
        ''' exception.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpSecurityCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpSecurityCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Invoking a variable of this type that holds Nothing throws NullReferenceException,
        ''' whereas RaiseEvent checks for Nothing first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_LorvoVexFundPrefixCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As v_LorvoVexFundPrefixCalsavoRowChangeEvent)
        
    End Class
End Namespace
