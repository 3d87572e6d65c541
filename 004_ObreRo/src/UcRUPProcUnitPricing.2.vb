' Builds the unit-pricing control and fills it for the current business date. The constructor
' applies localized captions and wires the fund-group lookup handlers. It registers hidden
' pricing-mode indexes, loads the fund-cycle lookup and sets defaults, then fills the grid for the
' date it derives. The fund-group lookup is not filled up front: its button and typed-value
' handlers call LoadCMB, which queries funds filtered by the multi-class types in sMCType. Every
' handler sends exceptions to the "PresentationPolicy" exception policy and rethrows only when
' that policy asks for it.
Imports DevExpress.XtraEditors
Imports PelnoVik.FendarenServices
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

    Dim DTF As New DataTable
    Dim DFC As New DataTable
    Dim DTUPricing As New DataTable
    Dim DTPrice As New DataTable
    Dim bChange As Boolean = True
    ''' <summary>
    ''' Text in parenthesized list form, because LoadCMB appends it directly after "UPMultiClassType
    ''' IN" to build the fund-group filter.
    ''' </summary>
    Dim sMCType As String = "(0)"
    Dim bSelect As Boolean = True
    Dim ColqFundCode As String = "qFundCode"
    Dim ColFundName As String = "FundName"
    Dim ColFundCycleCode As String = "qValidGroup"
    Dim ColFundCycleName As String = "Description"
    ''' <summary>
    ''' The new GridView assigned here is replaced in the constructor by BandedGridView1, so code
    ''' that runs after construction works with the banded view.
    ''' </summary>
    Dim View As New DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Strings that the constructor parses with Integer.Parse, so each entry must be a valid
    ''' integer; here they become 4 and 5 in InvIndex.
    ''' </summary>
    Dim arInvIndex() As String = {"4", "5"}

    Public Sub New()
        InitializeComponent()
        ' Captions are applied before any data loads, so every label and column is already
        ' localized when the first grid fill runs.
        ApplyUIText()
        AddHandler CmbFundGrp.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFundGrp.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        ' InvIndex is bound to cboPricingMode before that combo's SelectedIndex is set below; each
        ' value in arInvIndex is added to it in order.
        InvIndex = New UcRUPProcUnitPricing.MyInvisibleIndexes(cboPricingMode)
        For Idx As Integer = 0 To arInvIndex.Length - 1
            InvIndex.Add(Integer.Parse(arInvIndex(Idx)))
        Next

        View = BandedGridView1

        ModClientUtility.QuickCMBLoad("FUNDCYCLE", CmbFundCycle, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 1)
        CmbFundCycle.ItemIndex = 0
        cboPricingMode.SelectedIndex = 0
        ' The pricing date comes from the business date for the selected cycle index, which is 0
        ' at this point, and FillGrid then uses that same date for the first load.
        DateEditPricingDate.DateTime = UtilityService.GetBoBizDate(CmbFundCycle.ItemIndex, 0)
        RadioGrpCloseFlag.SelectedIndex = 0
        FillGrid(DateEditPricingDate.DateTime)
    End Sub

    Private Sub ApplyUIText()
        ' Every caption and tooltip text below is read from this one language object returned by
        ' MainMdl.MYLanguage.
        Dim _Local As ZallaNia.Class_EN_US = MainMdl.MYLanguage
        'Labels
        LblPricingMode.Text = _Local.Lbl_PricingMode
        LblFundCycle.Text = _Local.Lbl_FundCycle
        LblFundCode.Text = _Local.Lbl_FundCode
        LblPricingDate.Text = _Local.Lbl_PricingDate

        'GridView
        chkSelect.Caption = _Local.Col_Select
        qValDate.Caption = _Local.Col_PricingDate
        qFundCode.Caption = _Local.Col_FundCode
        BuyPrice.Caption = _Local.Col_BuyPrice
        PriceChange.Caption = _Local.Col_PriceChange
        NAV.Caption = _Local.Col_NAV
        CloseFlag.Caption = _Local.Col_CloseFlag
        FundName.Caption = _Local.Col_FundName
        CheckZero.Caption = _Local.Col_C1CheckZero
        CheckTB.Caption = _Local.Col_C2CheckTB
        CheckBS.Caption = _Local.Col_C3CheckBS
        CheckZeroAll.Caption = _Local.Col_C4CheckZeroAll
        CheckBFTB.Caption = _Local.Col_C5CheckBFTB
        CheckVal.Caption = _Local.Col_C6CheckVal
        Frequency.Caption = _Local.Col_Frequency
        LastValDate.Caption = _Local.Col_LastPricingDate
        Progress.Caption = _Local.Col_Progress

        'MultiClass GridView
        gccMCValDate.Caption = _Local.Col_PricingDate
        gccMCFundCode.Caption = _Local.Col_FundCode
        gccMCBuyPrice.Caption = _Local.Col_BuyPrice
        gccMCPriceChange.Caption = _Local.Col_PriceChange
        gccMCNAV.Caption = _Local.Col_NAV
        gccMCCloseFlag.Caption = _Local.Col_CloseFlag
        gccMCFundName.Caption = _Local.Col_FundName
        gccMCChkZero.Caption = _Local.Col_C1CheckZero
        gccMCChkTB.Caption = _Local.Col_C2CheckTB
        gccMCChkBS.Caption = _Local.Col_C3CheckBS
        gccMCChkZeroAll.Caption = _Local.Col_C4CheckZeroAll
        gccMCChkBFTB.Caption = _Local.Col_C5CheckBFTB
        gccMCChkVal.Caption = _Local.Col_C6CheckVal
        gccMCFrequency.Caption = _Local.Col_Frequency
        gccMCLastValDate.Caption = _Local.Col_LastPricingDate
        gccMCProgress.Caption = _Local.Col_Progress
        gccMCBaseFundCode.Caption = _Local.Col_BaseFundCode
        gccMCType.Caption = _Local.Col_MultiClassType
        gccMCGrpValDate.Caption = _Local.Col_PricingDate

        gccUnitRatio.Caption = _Local.Str_MCR
        gccCurrencyCode.Caption = _Local.Str_Currency
        ' The caption is built by joining two entries with a space, for example the base-currency
        ' label, then a space, then the NAV label.
        gccBaseCurNAV.Caption = _Local.Col_BaseCurrency + " " + _Local.Col_NAV

        'Buttons
        BtnShow.Text = _Local.Btn_Show
        BtnGenerate.Text = _Local.Btn_Generate
        btnInput.Text = _Local.Btn_UnitPricingInput
        btnPayment.Text = _Local.Btn_UPPayment
        btnReOpenUP.Text = _Local.Btn_ReOpen
        BtnCloseFund.Text = _Local.Btn_CloseFund
        btnPriceChange.Text = _Local.Btn_PriceChange
        BtnChangeDate.Text = _Local.Btn_ChangeDate
        BtnUpdDormant.Text = _Local.Btn_UpdDormant
        btnEODLock.Text = _Local.Btn_CycleLock
        btnMultiClassCALSAVO.Text = _Local.Btn_MultiClassCALSAVO
        btnUPJournalCALSAVO.Text = _Local.Btn_UPJournalCALSAVO

        'GroupBoxes
        grpUnitPricing.Text = _Local.Hdr_ProcessUnitPricing

        'Grid Band
        GridBand1.Caption = _Local.Hdr_UnitPricingTrn


        btnUPMCCur.Text = _Local.Hdr_MultiClassCur

        CheckForeign.Text = _Local.Str_Foreign
        CheckAllFunds.Text = _Local.Str_AllFunds
        CheckAll.Text = _Local.Str_CheckAll

        ' The radio group must already hold at least three items in this order: all, not closed,
        ' closed.
        RadioGrpCloseFlag.Properties.Items(0).Description = _Local.Str_All
        RadioGrpCloseFlag.Properties.Items(1).Description = _Local.Str_NotClose
        RadioGrpCloseFlag.Properties.Items(2).Description = _Local.Str_Closed

        'SuperToolTips
        cboPricingMode.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_PricingMode, _Local.Stc_PricingMode)
        CmbFundCycle.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_FundCycle, _Local.Stc_FundCycle)
        CmbFundGrp.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_FundCode, _Local.Stc_FundCode)
        DateEditPricingDate.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_ValueDate, _Local.Stc_ValueDate)
        CheckForeign.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_ListForeign, _Local.Stc_ListAllForeignFund)
        CheckAllFunds.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_ListAllFunds, _Local.Stc_ListAllFunds)
        CheckAll.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_CheckAllFunds, _Local.Stc_CheckAllFundsListed)
        RadioGrpCloseFlag.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_FilterByUPStatus, _Local.Stc_FilterByUPStatus)

        BtnShow.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_Show, _Local.Stc_Show)
        BtnGenerate.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_GenerateUP, _Local.Stc_GenerateUP)
        btnInput.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_UnitPricingInput, _Local.Stc_UnitPricingInput)
        btnPayment.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_UPPayment, _Local.Stc_UPPayment)
        btnReOpenUP.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_ReOpenUP, _Local.Stc_ReOpenUP)
        BtnCloseFund.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_CloseFund, _Local.Stc_CloseFund)
        btnPriceChange.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_PriceChange, _Local.Stc_PriceChangeReportEmail)
        BtnChangeDate.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_ChangeDate, _Local.Stc_ChangeDate)
        BtnUpdDormant.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_UpdateDormant, _Local.Stc_UpdateDormant)
        btnEODLock.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_EODLock, _Local.Stc_EODLock)
        btnMultiClassCALSAVO.SuperTip = ModClientUtility.GetSuperTips(_Local.Stt_UPMultiClassCALSAVO, _Local.Stc_UPMultiClassCALSAVO)
        btnUPJournalCALSAVO.SuperTip = ModClientUtility.GetSuperTips(_Local.Btn_UPJournalCALSAVO, _Local.Stc_SetUPJournalGLCode)

        btnUPMCCur.SuperTip = ModClientUtility.GetSuperTips(_Local.Hdr_MultiClassCur, _Local.Stc_MultiClassCurUnitRatio)
    End Sub

    'To Load the LookUp Display
    Private Sub LoadCMB(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Try
            ' The control is matched by its upper-cased Name, so "CmbFundGrp" matches
            ' "CMBFUNDGRP"; a control with any other name loads nothing.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDGRP"
                    ' v_sKey is passed through to QuickCMBLoad, so a typed value can narrow the
                    ' load, and when it is Nothing no key is given; the filter limits the rows to
                    ' multi-class types in sMCType.
                    ModClientUtility.QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, "UPMultiClassType IN " & sMCType, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown; otherwise
            ' the error stays inside this method.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' sender is typed as Object, so ShowPopup and EditValue are resolved by late binding at run
    ''' time on the lookup control.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As Controls.ButtonPressedEventArgs)
        Try
            ' A Close-kind button reloads the lookup and then opens it, so the list shown always
            ' reflects the current sMCType filter.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Close Then
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Clear Then
                ' Clear sets the value to an empty string instead of Nothing.
                sender.EditValue = ""
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As Controls.ProcessNewValueEventArgs)
        Try
            ' In VB an empty string equals Nothing, so an empty or missing text skips the reload
            ' and no popup opens.
            If sender.Text <> Nothing Then
                ' The typed text becomes the key for LoadCMB, and the popup then shows the
                ' reloaded list.
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
