' Part of a DevExpress user control that puts the current text from MYLanguage onto its visible
' elements. ApplyUIText copies MYLanguage entries onto grid column and band captions, labels,
' group headers and button texts. It then attaches super tips to the cycle selector and three
' buttons, each built by GetSuperTips from a pair of MYLanguage entries. Each value is read once
' per call, so the control shows only what MYLanguage held at that moment and needs another call
' to pick up new text.
Partial Public Class UcRPTranProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Language"
    Private Sub ApplyUIText()
        GvColManager.Caption = MYLanguage.Col_ExternalManager
        GvColFileExist.Caption = MYLanguage.Col_FileExist
        ' Band captions head groups of columns in the banded grid, so they are set beside the
        ' column captions.
        GridBandProduct.Caption = MYLanguage.Col_Product
        GridBandStatistic.Caption = MYLanguage.Col_Statistic
        Col_Item.Caption = MYLanguage.Col_Item
        Col_Tick.Caption = MYLanguage.Col_Process
        Col_Status.Caption = MYLanguage.Col_Status
        Col_Total.Caption = MYLanguage.Col_Total
        Col_Done.Caption = MYLanguage.Col_Done
        Col_Pending.Caption = MYLanguage.Col_Pending
        Col_Failed.Caption = MYLanguage.Col_Failed
        GvColBndTotal.Caption = MYLanguage.Col_BondTotal
        GvColBndDone.Caption = MYLanguage.Col_BondDone
        GvColCshTotal.Caption = MYLanguage.Col_CashTotal
        GvColCshDone.Caption = MYLanguage.Col_CashDone
        GvColEqtTotal.Caption = MYLanguage.Col_EqtTotal
        GvColEqtDone.Caption = MYLanguage.Col_EqtDone
        GvColSelection.Caption = MYLanguage.Col_Select
        LblProcessType.Text = MYLanguage.Lbl_ProcessType
        LblCycle.Text = MYLanguage.Lbl_Cycle
        LblBizDate.Text = MYLanguage.Lbl_BusinessDate
        GrpProcessOption.Text = MYLanguage.Hdr_ProcessOption
        BtnProcess.Text = MYLanguage.Btn_Process
        BtnMapFundCode.Text = MYLanguage.Btn_MapFund
        BtnMapCashStockCode.Text = MYLanguage.Btn_MapCashCP
        GrpInfo.Text = MYLanguage.Hdr_ProcessInformation

        ' Both mapping buttons share the Stt_Mapping entry as their first argument, and only the
        ' second entry differs.
        CmbCycle.SuperTip = GetSuperTips(MYLanguage.Stt_Cycle, MYLanguage.Stc_Cycle)
        BtnProcess.SuperTip = GetSuperTips(MYLanguage.Stt_Process, MYLanguage.Stc_Process)
        BtnMapFundCode.SuperTip = GetSuperTips(MYLanguage.Stt_Mapping, MYLanguage.Stc_MappingFund)
        BtnMapCashStockCode.SuperTip = GetSuperTips(MYLanguage.Stt_Mapping, MYLanguage.Stc_MappingCashCP)

    End Sub
#End Region
End Class
