Namespace RS_GarleNo
Partial Class DsProGenBo
    Partial Public Class sp_BBG_ZALRORENTranCshDataTable
    End Class

    Partial Public Class spFOAAATrnBatchProcessEQTAvgDataTable
    End Class

End Class
End Namespace
