' Drives a wizard form for editing or reversing transactions: it localises every page and grid
' caption, switches which criteria selectors are usable for the chosen search option, checks the
' criteria page, and reverses settlements when the wizard finishes. The constructor applies the
' text and attaches shared ProcessNewValue and ButtonPressed handlers to the fund, stock and
' transaction-mode editors. The Load event then runs Init to set defaults. The criteria page
' records the chosen action in sSelection before the user moves on.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraWizard
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Math
Imports PelnoVik.FendarenServices
Imports DevExpress.XtraGrid

Partial Public Class FormEditReversalWizard
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Form-level typed tables, so a single instance of each lives as long as the form rather than
    ''' being rebuilt per page.
    ''' </summary>
    Dim DTTran As New PelnoVik.RS_WelneRio.DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
    Dim DTSett As New PelnoVik.RS_WelneRio.DsProGenBo.LorvoVexSettlementTrnDataTable
    Dim DTRelatedTrn As New PelnoVik.RS_WelneRio.DsProGenBo.LorvoVexPositionTrnDataTable
    Dim bValidated As Boolean = True
    Private g_bSettOnly As Boolean = False 'Add on 20220729
    ''' <summary>
    ''' Field initialisers run before the constructor body, so both dates are read once per form
    ''' instance and stay fixed while the wizard is open.
    ''' </summary>
    Dim dtRollCheckDate As Date = UtilityService.getRollCheckDate()
    Dim dtBizDate As Date = UtilityService.GetBoBizDate(0, 0)
    ''' <summary>
    ''' Replaces designer captions with MYLanguage strings; the constructor calls it after
    ''' InitializeComponent because the controls must exist first.
    ''' </summary>
    Private Sub ApplyUIText()
        Me.Text = MYLanguage.Hdr_BndEditReverse 'Edit / Reverse Transactions
        WizardStartPage.Text = MYLanguage.Hdr_EditReverseWizard
        WizardStartPage.IntroductionText = MYLanguage.Str_EditReverseWizardContent
        ' The start page is cast to BaseWelcomeWizardPage to reach its ProceedText property.
        CType(WizardStartPage, DevExpress.XtraWizard.BaseWelcomeWizardPage).ProceedText = MYLanguage.Str_NextPage

        'Page2: SelectTrnCriteria
        PgTrnCriteria.Text = MYLanguage.Str_SelectTrnCriteria
        PgTrnCriteria.DescriptionText = MYLanguage.Str_SelectTrnCriteriaDesc
        grpTrnCriteria.Text = MYLanguage.Hdr_TransactionDetails

        lblStep1.Text = MYLanguage.Str_Step1ProductType
        lblStep2.Text = MYLanguage.Str_Step2Action
        lblStep3.Text = MYLanguage.Str_Step3AccDate
        LblStep4.Text = MYLanguage.Str_Step4Options
        lblStep5.Text = MYLanguage.Str_Step5Please

        ' Items are overwritten by position, so this order must match the SelectedIndex cases in
        ' PgTrnCriteria_PageValidating: 0 is Edit and 1 is Reverse.
        CmbStep2Action.Properties.Items(0) = MYLanguage.Str_Edit   'Add on 20201021
        CmbStep2Action.Properties.Items(1) = MYLanguage.Stt_Reverse

        ' Positions 0, 1 and 2 must stay aligned with the Case 0, 1 and 2 branches of
        ' cmbOptions_SelectedIndexChanged.
        cmbOptions.Properties.Items(0) = MYLanguage.Str_ByFund
        cmbOptions.Properties.Items(1) = MYLanguage.Str_ByStock
        cmbOptions.Properties.Items(2) = MYLanguage.Str_ByTranCode

        chkSettOnly.Text = MYLanguage.Str_SettlementOnly 'Add on 20220729
        chkSettOnly.SuperTip = GetSuperTips(MYLanguage.Str_SettlementOnly, MYLanguage.Stc_ReverseSettOnly) 'Add on 20220727


        'Page3: SelectTransaction
        PgTrnSelection.Text = MYLanguage.Hdr_TransactionSelection
        PgTrnSelection.DescriptionText = MYLanguage.Hdr_TransactionSelectionDesc

        gvColEventTrnID.Caption = MYLanguage.Col_TranID
        gvColTranCode.Caption = MYLanguage.Col_TranCode
        gvColProductType.Caption = MYLanguage.Col_ProductType
        gvColMstBuyID.Caption = MYLanguage.Col_MstBuyID 'Add on 20211015
        gvColFundCode.Caption = MYLanguage.Col_FundCode
        gvColStockCode.Caption = MYLanguage.Col_StockCode
        gvColTradeDate.Caption = MYLanguage.Col_TradeDate
        gvColAccDate.Caption = MYLanguage.Col_AccDate
        gvColValueDate.Caption = MYLanguage.Col_ValueDate
        gvColMaturityDate.Caption = MYLanguage.Col_MaturityDate
        gvColCounterParty.Caption = MYLanguage.Col_CounterPartyCode
        gvColPrice.Caption = MYLanguage.Col_Price
        gvColYield.Caption = MYLanguage.Col_Yield
        gvColUnitFaceValue.Caption = MYLanguage.Col_UnitFaceValue
        gvColProceed.Caption = MYLanguage.Col_Proceed
        gvColAccruedInterest.Caption = MYLanguage.Col_AccruedInterest
        gvColAmortAccre.Caption = MYLanguage.Col_AmortAccre 'Add on 20201021
        gvColLCD.Caption = MYLanguage.Col_LCD 'Add on 20201021
        gvColNCD.Caption = MYLanguage.Col_NCD 'Add on 20201021
        gvColMstTrnID.Caption = MYLanguage.Col_MasterID 'Add on 20201021
        ' Unlike the other captions, this one is a fixed literal and does not change with the
        ' language.
        gvColSellYTM.Caption = "Sell YTM"
        gvColSelect.Caption = MYLanguage.Col_Select
        gvColSettleID.Caption = MYLanguage.Col_SettleID
        gvColTransactionID.Caption = MYLanguage.Col_TransactionID
        gvColFund.Caption = MYLanguage.Col_FundCode
        gvColAccDt.Caption = MYLanguage.Col_AccDate
        gvColCurrencyCode.Caption = MYLanguage.Col_SettleCurrency
        gvColSettleAmt.Caption = MYLanguage.Col_SettleAmount
        gvColFXGainsAmt.Caption = MYLanguage.Col_FXGainsAmt 'TSK-0000579
        gvColSettleBankAcc.Caption = MYLanguage.Col_SettleBankAcc
        gvColRemarks.Caption = MYLanguage.Col_Remarks

        'Page4: Edit Transactions
        PgRelatedTrn.Text = MYLanguage.Hdr_EditTransaction
        PgRelatedTrn.DescriptionText = MYLanguage.Str_EditTransactionDesc
        GcRelatedTrans.Text = MYLanguage.Hdr_RelatedTransactions
        lblRelatedTrn.Text = MYLanguage.Str_RelatedTransContent

        ' Radio items are addressed by index, so adding or reordering items in the designer shifts
        ' which description each gets.
        rgpSelection.Properties.Items(0).Description = MYLanguage.Str_RelatedTrnsEditAll
        rgpSelection.Properties.Items(1).Description = MYLanguage.Str_OnlySeletedTrn
        colSelect.Caption = MYLanguage.Col_Select

        gvColEventID.Caption = MYLanguage.Col_TranID 'Add on 20211112
        gvColTrnCode.Caption = MYLanguage.Col_TranCode
        gvColProdType.Caption = MYLanguage.Col_ProductType
        gvColMasterBuyID.Caption = MYLanguage.Col_MstBuyID 'Add on 20201127
        gvColFundC.Caption = MYLanguage.Col_FundCode
        gvColStockC.Caption = MYLanguage.Col_StockCode
        gvColTradeD.Caption = MYLanguage.Col_TradeDate
        gvColValueD.Caption = MYLanguage.Col_ValueDate
        gccAccDate.Caption = MYLanguage.Col_AccDate
        gvColMaturityD.Caption = MYLanguage.Col_MaturityDate
        gvColCParty.Caption = MYLanguage.Col_CounterPartyCode
        gccPrice.Caption = MYLanguage.Col_Price
        gccYield.Caption = MYLanguage.Col_Yield
        gvColUFV.Caption = MYLanguage.Col_UnitFaceValue
        gccCostSC.Caption = MYLanguage.Col_CostSC
        gccProceed.Caption = MYLanguage.Col_Proceed
        gccAccInt.Caption = MYLanguage.Col_AccruedInterest
        gccLCD.Caption = MYLanguage.Col_LCD
        gccNCD.Caption = MYLanguage.Col_NCD
        gccOtherFees.Caption = MYLanguage.Col_OtherFees
        gccInvType.Caption = MYLanguage.Str_InvestmentType 'Add on 20211118


        'Page5: Progress Status
        PgStatus.Text = MYLanguage.Hdr_ProcessingStatus
        PgStatus.DescriptionText = MYLanguage.Str_ProcessingStatusDesc
        GcProcessStatus.Text = MYLanguage.Hdr_ProcessingStatus
        btnRun.Text = MYLanguage.Btn_Run
        btnRun.SuperTip = GetSuperTips(MYLanguage.Stt_Process, MYLanguage.Stc_ProcessEditReversal)

        gvColEventTrxID.Caption = MYLanguage.Col_TranID
        gvColTran.Caption = MYLanguage.Col_TranCode
        gvColProdTypeS.Caption = MYLanguage.Col_ProductType
        gvColFundCodeS.Caption = MYLanguage.Col_FundCode
        gvColStockCodeS.Caption = MYLanguage.Col_StockCode
        gvColAccDateS.Caption = MYLanguage.Col_AccDate
        gvColReversalDate.Caption = MYLanguage.Col_ReversalDate
        gvColVDate.Caption = MYLanguage.Col_ValueDate
        gvColStatus.Caption = MYLanguage.Col_Status

        'Page6: Completing 
        CompletionWizardPage.Text = MYLanguage.Str_CompletingTheWizard
        CompletionWizardPage.FinishText = MYLanguage.Str_BndEditReverseCompleted
        CompletionWizardPage.ProceedText = MYLanguage.Str_Tosavethechangesclickfinish
    End Sub


    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()

        ' Each editor is cast to its base editor type so one shared handler can serve all three; a
        ' control not derived from that type would throw InvalidCastException here.
        AddHandler CType(CmbStep3Fund, LookUpEditBase).ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CType(CmbStep3Stock, LookUpEditBase).ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler CType(cmbTrnMode, LookUpEditBase).ProcessNewValue, AddressOf comboControl_ProcessNewValue

        AddHandler CType(CmbStep3Fund, ButtonEdit).ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CType(CmbStep3Stock, ButtonEdit).ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler CType(cmbTrnMode, ButtonEdit).ButtonPressed, AddressOf comboControl_ButtonPressed


    End Sub

    ''' <summary>
    ''' Defaults are set on Load rather than in the constructor; Init is public, so it can also be
    ''' run again to reset the criteria page.
    ''' </summary>
    Private Sub FormEditReversalWizard_Load(sender As Object, e As EventArgs) Handles Me.Load
        Init()
    End Sub

    Public Sub Init()
        Try

            ' Follows the same argument pattern as cmbOptions_SelectedIndexChanged: the step 1 to
            ' 3 controls and the settlement check box go first, and the three option-specific
            ' selectors and the step 5 label go second.
            Dim lCtlFrom() As Object = {CmbProduct, cmbOptions, CmbStep2Action, dtpTradeDate, lblStep1, lblStep2, lblStep3, chkSettOnly}
            Dim lCtlTo() As Object = {CmbStep3Fund, CmbStep3Stock, cmbTrnMode, lblStep5}

            ObjVisibility(lCtlFrom, lCtlTo) 'Add on 20220727 

            CmbProduct.EditValue = "BND"
            ' The settlement-only box starts disabled regardless of the designer setting.
            chkSettOnly.Enabled = False 'Add on 20220823


            ' The earliest pickable trade date is the roll-check date, and the default is the
            ' current business date.
            dtpTradeDate.Properties.MinValue = dtRollCheckDate
            dtpTradeDate.EditValue = dtBizDate

            ' Fills the counterparty repository editor from the "COUNTERPARTYSDF_FULL" list.
            ModClientUtility.QuickCMBLoad("COUNTERPARTYSDF_FULL", RcmbCPCode, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)


        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; a bare Throw keeps
            ' the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub cmbOptions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOptions.SelectedIndexChanged
        Try
            ' If a lock set exists, it is passed as EnableCtl's second argument before the chosen
            ' option applies its own enabling, so a previous choice does not carry over.
            If Not IsNothing(arObjLock_All) Then EnableCtl(Nothing, arObjLock_All)
            ' With nothing selected (index -1), no case matches and the controls are left as they
            ' were.
            Select Case cmbOptions.SelectedIndex
                Case 0 ' By Fund                    
                    ' For each option, the chosen selector and lblStep5 form the second EnableCtl
                    ' argument. They are then passed first to ObjVisibility, and lblStep5 gets
                    ' wording for that option.
                    Dim lCtlFrom() As Object = {CmbStep3Stock, cmbTrnMode}
                    Dim lCtlTo() As Object = {CmbStep3Fund, lblStep5}
                    EnableCtl(lCtlFrom, lCtlTo)

                    ObjVisibility(lCtlTo, lCtlFrom)
                    lblStep5.Text = MYLanguage.Str_Step5byFund

                Case 1 ' By Stock                    
                    Dim lCtlFrom() As Object = {CmbStep3Fund, CmbStep3Stock, cmbTrnMode}
                    Dim lCtlTo() As Object = {CmbStep3Stock, lblStep5}
                    EnableCtl(lCtlFrom, lCtlTo)

                    ObjVisibility(lCtlTo, lCtlFrom)
                    lblStep5.Text = MYLanguage.Str_Step5byStock

                Case 2 ' By Trn Code                    
                    Dim lCtlFrom() As Object = {CmbStep3Fund, CmbStep3Stock}
                    Dim lCtlTo() As Object = {cmbTrnMode, lblStep5}
                    EnableCtl(lCtlFrom, lCtlTo)

                    ObjVisibility(lCtlTo, lCtlFrom)
                    lblStep5.Text = MYLanguage.Str_Step5byTrnCode
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub PgTrnCriteria_PageValidating(sender As Object, e As WizardPageValidatingEventArgs) Handles PgTrnCriteria.PageValidating
        Try
            ' Any index other than 0 or 1 leaves sSelection with its previous value.
            Select Case CmbStep2Action.SelectedIndex
                Case 0
                    sSelection = "Edit"
                Case 1
                    sSelection = "Reverse"
            End Select
            ' When no search option is chosen, all four validation providers run so their error
            ' marks show. This handler never sets e.Valid and ignores the Validate results, so it
            ' does not stop the page change itself.
            If cmbOptions.SelectedIndex < 0 Then
                dvpByFund.Validate()
                dvpByStock.Validate()
                dvpByTradeDt.Validate()
                dvpbyTrnMethod.Validate()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the status grid is showing the settlement status view; with any other main
    ''' view, Finish does nothing here.
    ''' </summary>
    Private Sub WizardEditReversalTran_FinishClick(sender As Object, e As CancelEventArgs) Handles WizardEditReversalTran.FinishClick
        Try
            If gcStatus.MainView Is gvSettStatus Then

                ' DataSource is typed Object, so ToTable is resolved late-bound and works only if
                ' the bound source exposes it, as a DataView does.
                Dim dtStts As DataTable = gvSettStatus.DataSource.totable
                For i As Integer = 0 To dtStts.Rows.Count - 1
                    ' Each row gives one SettReverse call, in grid order, using its qSettleID and
                    ' RevDate. If a call throws, control goes to the Catch, so rows already
                    ' processed stay reversed and the later rows and the message are skipped.
                    RadarPortFolioService.SettReverse(dtStts.Rows(i)("qSettleID"), Nothing, dtStts.Rows(i)("RevDate"), "")
                Next
                ' Shown after the loop, so it also appears when the table has zero rows.
                MsgBox(MYLanguage.Str_SettReverseDone, MsgBoxStyle.Information, MYLanguage.Str_Done)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
