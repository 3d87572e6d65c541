Namespace RS_AutoWizard
    
    Partial Public Class dsClAutoWizard
        
        ''' <summary>
        ''' Handler signature for row-change events of the _AutoWizard table, with e typed to that
        ''' table's own event argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AutoWizardRowChangeEventHandler(ByVal sender As Object, ByVal e As _AutoWizardRowChangeEvent)
        
        ''' <summary>
        ''' Same shape, for the _AutoWizardField table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AutoWizardFieldRowChangeEventHandler(ByVal sender As Object, ByVal e As _AutoWizardFieldRowChangeEvent)
        
        ''' <summary>
        ''' Same shape, for the _AutoWizardGroup table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AutoWizardGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As _AutoWizardGroupRowChangeEvent)
        
        ''' <summary>
        ''' Same shape, for _AutoWizardOption. Because the argument types differ, a handler written
        ''' for one table's delegate does not fit another table's event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AutoWizardOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As _AutoWizardOptionRowChangeEvent)
        
        ''' <summary>
        ''' Same shape, for the _AutoWizardTree table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AutoWizardTreeRowChangeEventHandler(ByVal sender As Object, ByVal e As _AutoWizardTreeRowChangeEvent)
        
    End Class
End Namespace
