' Declares fifteen handler delegates inside the partial dsCALSAVOGeneral class, so code refers to
' them as dsCALSAVOGeneral.name. Each delegate takes the sender as Object and a typed argument
' whose class name is the delegate's name without the Handler suffix. A method can be attached
' with AddHandler to an event of one of these types only if its parameters fit that signature. The
' declarations hold no logic, so changing a signature here means changing every handler attached
' to it.
Namespace RS_Common
    
    Partial Public Class dsCALSAVOGeneral
        
        ''' <summary>
        ''' A method declared with parameters (sender As Object, e As
        ''' aaDORDAVIOMngCalsavoRowChangeEvent) can be attached to any event declared with this
        ''' delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORepWizCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORepWizCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptDataDependencyListRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptDataDependencyListRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptTypeCALSAVORowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptTypeCALSAVORowChangeEvent)
        
        ''' <summary>
        ''' The pairing of each delegate with its argument class is by name only, so renaming either
        ''' one means renaming the other and every handler signature that uses them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptWizardTemplateSaveRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSqlEnqCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Follows the same pattern as the aa-prefixed delegates: a sender and an argument of class
        ''' pConvertNoToLetterRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pConvertNoToLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As pConvertNoToLetterRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent)
        
        ''' <summary>
        ''' This is the last of the fifteen. The GeneratedCodeAttribute on it and on the others only
        ''' labels them for tools and changes nothing at run time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CollateParamInsertUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CollateParamInsertUpdateRowChangeEvent)
        
    End Class
End Namespace
