Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class dsCALSAVODer
        
        ''' <summary>
        ''' Handler signature for aaDerAttributeCalsavo row changes. Sender is Object, and e pairs
        ''' the row with its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerAttributeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDerAttributeCodeCalsavo row changes. It is a separate type from the
        ''' aaDerAttributeCalsavo handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerAttributeCodeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for aaDerCouponEventMngtCalsavo rows. It is distinct from the
        ''' aaDerEventMngtCalsavo delegate below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerCouponEventMngtCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerCouponEventMngtCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDerCurHedgeRatioCalsavo row changes, using the usual (sender, e) pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerCurHedgeRatioCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerCurHedgeRatioCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for aaDerEventMngtCalsavo row changes. Handlers branch on e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerEventMngtCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerEventMngtCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDerSecurityPdf row changes. It is separate from the
        ''' pvaaDerSecurityPDFSelect handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerSecurityPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerSecurityPdfRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for aaDerTypeCalsavo row changes, with typed row access through e.Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for aaDerUnderlyingCalsavo row changes, following the same sender-plus-args
        ''' pattern.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDerUnderlyingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDerUnderlyingCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler for pvaaDerSecurityPDFSelect rows. Note that "PDF" is uppercase here but "Pdf"
        ''' in aaDerSecurityPdf above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvaaDerSecurityPDFSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pvaaDerSecurityPDFSelectRowChangeEvent)
        
    End Class
End Namespace
