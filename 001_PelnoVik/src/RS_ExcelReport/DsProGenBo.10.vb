Namespace RS_ExcelReport


Partial Class DsProGenBo

    Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable

    End Class

    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable

    End Class

End Class

End Namespace
