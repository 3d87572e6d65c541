' Localizes the placement batch upload control when it is created. Field initializers run first,
' so the two business dates are fetched from the utility service once per instance. The
' constructor then builds the designer controls and calls ApplyUIText, which overwrites captions,
' radio-group labels, super tips and grid column headers with MYLanguage strings. ApplyUIText
' reaches controls by name and radio items by index, so it must run after InitializeComponent.
Imports System.ComponentModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports WeknowUdont
Imports PelnoVik

Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Declarations"
    '-------------------------------------------
    Dim CasePlacement As Integer = 1
    ''' <summary>
    ''' Both dates come from the same service call with different first arguments, evaluated before
    ''' the constructor body runs.
    ''' </summary>
    Dim sysBizDatecyc1 As Date = RiskkServices.UtilityService.GetBoBizDate(0, 0)
    Dim sysBizDatecyc2 As Date = RiskkServices.UtilityService.GetBoBizDate(1, 0)
    Private m_SectionID As String = ""

#End Region

    ''' <summary>
    ''' Swapping these two calls would fail, because ApplyUIText needs the designer-created controls
    ''' to already exist.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()

    End Sub

    Private Sub ApplyUIText()

        gcPlacementBatchUpload.Text = MYLanguage.Hdr_PlacementBatchUpload
        lblOffice.Text = MYLanguage.Str_FrontBackOffice
        lblOmnibus.Text = MYLanguage.Str_PlacementType

        btnBatchUpload.Text = MYLanguage.Btn_BatchUpload
        btnGenerateFile.Text = MYLanguage.Str_GenerateUploadFile

        btnUpload.Text = MYLanguage.Btn_Upload

        ' Radio items are addressed by position, so each group needs at least two designer items.
        ' Reordering them in the designer would swap their labels.
        rgOffice.Properties.Items(0).Description = MYLanguage.Str_BackOffice
        rgOffice.Properties.Items(1).Description = MYLanguage.Str_FrontOffice

        rgOmnibus.Properties.Items(0).Description = MYLanguage.Str_CmdOmnibusItem1
        rgOmnibus.Properties.Items(1).Description = MYLanguage.Str_CmdOmnibusItem2

        ' Each super tip is built by GetSuperTips from a pair of language strings for that
        ' control.
        rgOffice.SuperTip = GetSuperTips(MYLanguage.Stt_Office, MYLanguage.Stc_Office)
        rgOmnibus.SuperTip = GetSuperTips(MYLanguage.Stt_Omnibus, MYLanguage.Stc_Omnibus)
        btnGenerateFile.SuperTip = GetSuperTips(MYLanguage.Stt_GenerateUploadFile, MYLanguage.Stc_GenerateUploadFile)
        btnBatchUpload.SuperTip = GetSuperTips(MYLanguage.Stt_BatchUpload, MYLanguage.Stc_BatchUpload)
        btnUpload.SuperTip = GetSuperTips(MYLanguage.Stt_CashUpload, MYLanguage.Stc_CashUpload)

        gcGroup.Caption = MYLanguage.Col_CashGroup
        ' This caption reuses a super-tip title string rather than a column string.
        gcSelection.Caption = MYLanguage.Stt_AutoSettle
        gcRollFlag.Caption = MYLanguage.Col_RollOverFlag
        gcFund.Caption = MYLanguage.Col_FundCode
        gcMaturityPrinciple.Caption = MYLanguage.Col_MaturityPrinciple
        gcMaturityProfit.Caption = MYLanguage.Col_MaturityProfitDue
        gcTenor.Caption = MYLanguage.Col_Tenor
        gcPlaceDate.Caption = MYLanguage.Col_PlaceDate
        gcMaturityDate.Caption = MYLanguage.Col_MaturityDate
        gcAmount.Caption = MYLanguage.Col_UnitFaceValue
        gcRate.Caption = MYLanguage.Col_Rate
        gcProfit.Caption = MYLanguage.Col_ProfitDue
        gcAdjustment.Caption = MYLanguage.Col_AdjustmentProfit
        gcTotal.Caption = MYLanguage.Col_TotalPlacement
        gcFIDealer.Caption = MYLanguage.Col_FIDealer
        gcFI.Caption = MYLanguage.Col_FinancialInstitition
        gcCashType.Caption = MYLanguage.Col_CashType
        gcCurrency.Caption = MYLanguage.Col_Currency
        gcBankAcc.Caption = MYLanguage.Col_BankAccNo
        ' The two accounting date columns take label strings rather than column strings.
        gcAccPlaceDate.Caption = MYLanguage.Lbl_AccTradeDate
        gcAccMaturedate.Caption = MYLanguage.Lbl_AccMatureDate
        gcAccruedValuation.Caption = MYLanguage.Col_CashAccrualMethod
        gcRemark.Caption = MYLanguage.Col_Remarks
        gcVeto.Caption = MYLanguage.Col_Veto
        gcLimitTenor.Caption = MYLanguage.Col_TenorLimit
        gcLimitRuleMax.Caption = MYLanguage.Col_RuleMax

    End Sub

End Class
