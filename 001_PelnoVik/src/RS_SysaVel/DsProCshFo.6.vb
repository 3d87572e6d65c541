Namespace RS_SysaVel
Partial Public Class DsProCshFo


End Class
End Namespace
