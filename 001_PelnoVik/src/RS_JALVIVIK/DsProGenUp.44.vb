Namespace RS_JALVIVIK
Partial Class DsProGenUp

    Partial Public Class sp_BoNAVCheckRow
        Inherits Global.System.Data.DataRow

    End Class

End Class
End Namespace
