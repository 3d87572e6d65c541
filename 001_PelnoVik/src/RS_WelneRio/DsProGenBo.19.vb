Namespace RS_WelneRio
Partial Public Class DsProGenBo
End Class

Partial Class DsProGenBo


    Partial Class pLorvoVexPositionTrnCheckTranDataTable

    End Class

    Partial Class sp_CheckInvalidTran_PriceThresHoldDataTable

    End Class

End Class
End Namespace
