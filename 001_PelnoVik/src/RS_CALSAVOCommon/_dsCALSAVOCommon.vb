Namespace RS_CALSAVOCommon
Partial Class dsCALSAVOCommon
End Class

Namespace dsCALSAVOCommonTableAdapters
End Namespace
End Namespace
