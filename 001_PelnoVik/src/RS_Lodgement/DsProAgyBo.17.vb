Namespace RS_Lodgement
Partial Public Class DsProAgyBo

End Class
End Namespace
