' Declares event arguments for the typed dataset that pair a spCalcUPPerfFeeRow with the
' DataRowAction applied to it.
Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class spCalcUPPerfFeeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the change applies to.
        ''' </summary>
        Private eventRow As spCalcUPPerfFeeRow
        
        ''' <summary>
        ''' Kind of change made to the row, such as Add, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
End Namespace
