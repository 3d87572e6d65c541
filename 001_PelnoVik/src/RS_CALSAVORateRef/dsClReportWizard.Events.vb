Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsClReportWizard
        
        ''' <summary>
        ''' The leading underscore is part of this name, so references must keep it:
        ''' dsClReportWizard._ReportWizardTreeRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _ReportWizardTreeRowChangeEventHandler(ByVal sender As Object, ByVal e As _ReportWizardTreeRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive an Object sender and an aaDORDAVIORptAttributeCalsavoRowChangeEvent,
        ''' and they must cast the sender to reach anything specific.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptAttributeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Kept separate from the attribute handler above. The two delegate types cannot be used
        ''' for each other, even though their shapes match.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' GeneratedCodeAttribute tells analysis tools this came from the typed DataSet generator.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptQueryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptQueryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The second argument must be an aaDORDAVIORptUserRptProcSettingRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptUserRptProcSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptUserRptProcSettingRowChangeEvent)
        
        ''' <summary>
        ''' Being a delegate, it can hold several
        ''' paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent handlers at once.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORptWizardTemplateSaveGetListRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for RepQueryRowChangeEvent, nested inside dsClReportWizard.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub RepQueryRowChangeEventHandler(ByVal sender As Object, ByVal e As RepQueryRowChangeEvent)
        
        ''' <summary>
        ''' Same Object-plus-event shape, typed for tmpBloombergDataHstRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpBloombergDataHstRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpBloombergDataHstRowChangeEvent)
        
    End Class
End Namespace
