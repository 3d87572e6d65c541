Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        
        ''' <summary>
        ''' Signature a handler must have to receive an aaBNDInflationIndexRowChangeEvent. Because
        ''' it is nested in the partial dsCALSAVORateRef class, code elsewhere names it
        ''' dsCALSAVORateRef.aaBNDInflationIndexRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaBNDInflationIndexRowChangeEventHandler(ByVal sender As Object, ByVal e As aaBNDInflationIndexRowChangeEvent)
        
        ''' <summary>
        ''' The sender parameter is typed Object, so a handler for
        ''' aaDORDAVIOCurrencyRateCalsavoRowChangeEvent has to cast it before it can use anything
        ''' specific to the source.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCurrencyRateCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCurrencyRateCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Changing this parameter list would break the handlers written against it, since each
        ''' must accept an Object sender and an aaDORDAVIOIndexTypeCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOIndexTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOIndexTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' GeneratedCodeAttribute marks this delegate as typed DataSet generator output, which lets
        ''' code analysis tools leave it out of their checks.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOPriceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOPriceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The second argument must be an aaDORDAVIORateBenchmarkCalsavoRowChangeEvent or a type
        ''' derived from it. A plain EventArgs fails the conversion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORateBenchmarkCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORateBenchmarkCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Nothing here fixes the sender's type beyond Object for
        ''' paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent)
        
        ''' <summary>
        ''' As a delegate type, it lets several pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent
        ''' handlers be combined into one invocation list.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexIndexTrnCalcIndexReturnRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent)
        
        ''' <summary>
        ''' Same two-argument shape as the others here, typed for
        ''' pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexIndexTrnGetLastUploadDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent)
        
        ''' <summary>
        ''' The underscore in sp_ChangeStockCode is part of the type name and must be kept in every
        ''' reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ChangeStockCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ChangeStockCodeRowChangeEvent)
        
        ''' <summary>
        ''' Handlers get an Object sender plus an spGenIndexByIndexBasketDefRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenIndexByIndexBasketDefRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenIndexByIndexBasketDefRowChangeEvent)
        
        ''' <summary>
        ''' Last handler type in this class, typed for spGetPivotBenchmarkDataRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetPivotBenchmarkDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetPivotBenchmarkDataRowChangeEvent)
        
    End Class
End Namespace
