Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProDevBo
        
        ''' <summary>
        ''' Handler shape for this row type's change notifications: sender as Object, and e carrying
        ''' the typed row with its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMstTrnDistinctByFundStockMasterIDRowChangeEvent)
        
    End Class
End Namespace
