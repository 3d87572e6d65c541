' Builds a back-office currency forward entry screen: reads company settings and key dates into
' fields, shows localized captions and tooltips, and lets three lookup combos load their lists
' only when needed. Construction runs InitializeComponent, then ApplyUTText, then wires combo
' events and builds the control arrays. The Load event then clears the combo data sources, fills
' the transaction-type list and calls Init. The wholesale flag switches several captions and
' tooltips between client and wholesale wording. Each routine sends its exceptions to the
' "PresentationPolicy" policy, which decides whether to rethrow.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

Partial Public Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Field initializers run in declaration order before the constructor body. Later fields depend
    ''' on earlier ones: the business date uses bCycle2nd, and the next business date uses both that
    ''' date and the currency code. Reordering these lines would make them read default values.
    ''' Settings are converted to Boolean, Integer or String implicitly.
    ''' </summary>
    Private bCycle2nd As Boolean = FendarenServices.UtilityService.GetCompanySetting("Cycle2nd")
    Private RoundMultiple As Integer = FendarenServices.UtilityService.GetCompanySetting("RoundOptionCash")
    Private sGlobalCountryCode As String = FendarenServices.UtilityService.GetCompanySetting("GlobalCurrency")
    ''' <summary>
    ''' IIf passes 1 when the second-cycle setting is on and 0 otherwise. For example, a True
    ''' Cycle2nd gives GetBoBizDate(1, 0).
    ''' </summary>
    Private dtBoBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(IIf(bCycle2nd = True, 1, 0), 0)
    ''' <summary>
    ''' Moves one working day on from the back-office business date, using the calendar of the code
    ''' read from the GlobalCurrency setting.
    ''' </summary>
    Private dtNextBizDate As Date = FendarenServices.UtilityService.GetWorkDay(dtBoBizDate, 1, sGlobalCountryCode)
    Private dtRollCheckDate As Date = FendarenServices.UtilityService.getRollCheckDate()
    ''' <summary>
    ''' The literal string is converted implicitly to a Date when the instance is created.
    ''' </summary>
    Private dtPurchaseDate As Date = "01-JAN-3000"
    ''' <summary>
    ''' A class-level Dim is Private. This flag selects the wholesale or the client wording in
    ''' ApplyUTText.
    ''' </summary>
    Dim bWSFlag As Boolean = FendarenServices.UtilityService.GetCompanySetting("WholeSaleFlag")

    Private bNew As Boolean = True
    Private bLoad As Boolean = False
    ''' <summary>
    ''' These message strings stay empty until ApplyUTText fills them from the language resource.
    ''' LoadDataToComponenet reads the two combo item strings, and this works only because the
    ''' constructor runs ApplyUTText before the Load event.
    ''' </summary>
    Private strProcessing As String = ""
    Private strLoading As String = ""
    Private strReady As String = ""
    Private StrModeSave As String = ""
    Private StrModeUpdate As String = ""
    Private StrTranTypeEdit As String = ""
    Private StrTranTypeNew As String = ""
    Private StrMsgSave As String = ""
    Private StrMsgSuccessful As String = ""
    Private strFailCreateStockSecurity As String = ""
    Private strMsgDataValidationFail As String = ""
    Private strMsgHdrDataValidationFail As String = ""
    Private StrCmbTrnTypeItem0 As String = ""
    Private StrCmbTrnTypeItem1 As String = ""

    ''' <summary>
    ''' Copies localized text onto labels, buttons and group captions, stores message strings for
    ''' later use, and attaches SuperTips. Some captions are fixed English literals rather than
    ''' resource lookups.
    ''' </summary>
    Private Sub ApplyUTText()
        GcCcyFwdBO.Text = MYLanguage.Hdr_CurrencyForwardBO
        gcRelatedInfo.Text = MYLanguage.Hdr_RelatedInformation
        chkAutoSettle.Text = MYLanguage.Stt_AutoSettle
        btnSave.Text = MYLanguage.Btn_Save
        btnNew.Text = MYLanguage.Btn_New
        btnEdit.Text = MYLanguage.Btn_Edit
        btnReverse.Text = MYLanguage.Btn_ReverseS
        btnListHolding.Text = MYLanguage.Btn_Holding
        gcRevDetails.Text = MYLanguage.Hdr_ReversalInformation
        gcReferencePrice.Text = MYLanguage.Hdr_RefForwardDetails


        strLoading = MYLanguage.Str_Loading
        strReady = MYLanguage.Str_Ready
        strProcessing = MYLanguage.Str_Processing
        StrModeSave = MYLanguage.Str_ModeSave
        StrModeUpdate = MYLanguage.Str_ModeUpdate
        StrMsgSave = MYLanguage.Str_RecordSaved
        StrMsgSuccessful = MYLanguage.Str_Successful
        StrTranTypeEdit = MYLanguage.Hdr_EditTransaction
        StrTranTypeNew = MYLanguage.Hdr_CreateNewTransaction
        strFailCreateStockSecurity = MYLanguage.Str_FailToCreateStockSecurity
        strMsgDataValidationFail = MYLanguage.Str_MsgDataValidationFail
        strMsgHdrDataValidationFail = MYLanguage.Str_MsgHdrDataValidationFail
        ' Item 0 of the transaction-type list uses the same resource text as StrTranTypeNew.
        StrCmbTrnTypeItem0 = MYLanguage.Hdr_CreateNewTransaction
        StrCmbTrnTypeItem1 = MYLanguage.Str_CmbTrnTypeItem1

        ' In wholesale mode the fund-code label reads as a client code.
        If bWSFlag Then
            lblFundCode.Text = MYLanguage.Lbl_ClientCode
        Else
            lblFundCode.Text = MYLanguage.Lbl_FundCode
        End If
        lblTrnType.Text = MYLanguage.Lbl_TranType
        LblTradeDate.Text = MYLanguage.Lbl_TradeDate
        lblAccountingDate.Text = MYLanguage.Lbl_AccountingDate
        lblSettleDate.Text = MYLanguage.Lbl_SettlementDate
        lblMaturityDate.Text = MYLanguage.Lbl_MaturityDate
        lblFixDate.Text = MYLanguage.Lbl_FixDate
        lblCounterParty.Text = MYLanguage.Lbl_CounterParty
        lblCurrencyPair.Text = MYLanguage.Lbl_CurrencyPair
        lblHedgeCurr.Text = MYLanguage.Lbl_HedgeCurr
        lblSettledCurr.Text = MYLanguage.Lbl_SettlementCurrency
        lblFaceValue.Text = MYLanguage.Lbl_FaceValue
        lblSettledAmt.Text = MYLanguage.Lbl_SettlementAmount
        lblFwdPointClient.Text = MYLanguage.Lbl_FwdPointClient
        lblWSProfit.Text = MYLanguage.Lbl_Profit
        lblRemarks.Text = MYLanguage.Lbl_Remarks
        lblFwdPointBnk.Text = MYLanguage.Lbl_FwdPointBank
        lblDealer.Text = MYLanguage.Lbl_Dealer
        lblDealNo.Text = MYLanguage.Lbl_DealID
        lblStockCode.Text = MYLanguage.Lbl_StockCode
        lblClientRegion.Text = MYLanguage.Lbl_ClientRegion
        lblClientType.Text = MYLanguage.Lbl_ClientType
        lblRevAccDate.Text = MYLanguage.Lbl_AccountingDate
        lblRevDate.Text = MYLanguage.Lbl_ReversalDate
        lblHedgeTagKey.Text = MYLanguage.Lbl_HedgeKey
        lblVetoPass.Text = MYLanguage.Lbl_VetoPass

        ' These captions and the related SuperTips are fixed English strings, so they do not
        ' change with the language setting.
        lblRefNo.Text = "Reference No.:"
        lblValCode.Text = MYLanguage.Lbl_ValuationCode
        chkValCode.Text = "Set as Val. Code"
        lblOpenRefNo.Text = "Open Ref. No.:"
        lblRefSettleAmt.Text = "Ref. Amount:"
        lblCloseRefSettAmt.Text = "Close Ref. Amount:"

        ' Only the wholesale branch sets captions for the wholesale reference price, the bank rate
        ' and the bank settlement. In the other mode those labels keep their designer text.
        If bWSFlag = True Then
            lblListWSPrice.Text = MYLanguage.Lbl_WSFWDRefPrice
            lblExRateBnk.Text = MYLanguage.Lbl_WSFwdPrice
            lblSettleBank.Text = MYLanguage.Lbl_WSNetProceed
            lblListRefPrice.Text = MYLanguage.Lbl_ClientFWDRefPrice
            lblExRateClient.Text = MYLanguage.Lbl_ClientFWDPrice
            ' This replaces the settlement-amount caption set earlier in the method. In both
            ' branches, the final text of lblSettledAmt comes from this block.
            lblSettledAmt.Text = MYLanguage.Lbl_ClientNetProceed
        Else
            lblListRefPrice.Text = MYLanguage.Lbl_FwdRefPrice
            lblExRateClient.Text = MYLanguage.Lbl_FwdPrice
            lblSettledAmt.Text = MYLanguage.Lbl_NetProceed
        End If

        cmbTrnType.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_CshTransactionType, MYLanguage.Stc_CshTransactionType)
        chkAutoSettle.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_AutoSettle, MYLanguage.Stc_AutoSettle)
        chkOvrRefPrice.SuperTip = ModClientUtility.GetSuperTips("Overwrite Reference Price", "Check here to Overwrite Reference Price")
        btnNew.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_NewTransaction, MYLanguage.Stc_NewTransaction)
        btnSave.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_ClickSaveTrn)
        btnEdit.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_Edit, MYLanguage.Stc_EditTransaction)
        btnReverse.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_Reverse, MYLanguage.Stc_Reverse)
        btnListHolding.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_HoldingList, MYLanguage.Stc_HoldingList)
        rgOpenClose.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_OpenClose, MYLanguage.Stc_OpenClose)
        dtpTradeDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_TradeDate, MYLanguage.Stc_TradeDate)
        dtpAccDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_AccountDate, MYLanguage.Stc_AccountDate)
        dtpSpotDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_SettlementDate, MYLanguage.Stc_SettlementDate)
        dtpMaturityDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_MaturityDate, MYLanguage.Stc_MaturityDate)
        dtpFixDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_FixingDate, MYLanguage.Stc_FixingDate)
        cmbFI.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_FinancialInstitution, MYLanguage.Stc_FinancialInstitution)
        cmbCurrPair.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_CurrencyPair, MYLanguage.Stc_CurrencyPair)
        cmbHedgeCurr.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_HedgeCurr, MYLanguage.Stc_HedgeCurr)
        cmbSettledCurr.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_SettlementCurrency, MYLanguage.Stc_SettlementCurrency)
        CalcFaceValue.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_UnitFaceValue, MYLanguage.Stc_FWDFaceValue)
        ' In wholesale mode a later assignment replaces this tooltip with the wholesale
        ' forward-price text.
        CalcExRateBnk.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ExchangeRate, MYLanguage.Stc_ExchangeRate)
        dtpRevAccDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ReverseAccDate, MYLanguage.Stc_ReverseAccDate)
        dtpRevDate.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ReverseDate, MYLanguage.Stc_ReverseDate)
        txtHedgeTagKey.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_HedgeKey, MYLanguage.Stc_HedgeKey)
        chkValCode.SuperTip = ModClientUtility.GetSuperTips("Set Valuation Code", "Check here to use Reference No. as Valuation Code")
        txtRefNo.SuperTip = ModClientUtility.GetSuperTips("Reference No.", "Please Enter Reference No. / Contract No.")
        txtValCode.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ValCode, MYLanguage.Stc_ValCode)
        If bWSFlag = True Then
            cmbFundCode.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ClientCode, MYLanguage.Stc_ClientCode)
            CalcListWSPrice.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_WSFwdRefPrice, MYLanguage.Stc_WSFwdRefPrice)
            ' Overrides the generic exchange-rate tooltip given to CalcExRateBnk above.
            CalcExRateBnk.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_WSFwdPrice, MYLanguage.Stc_WSFwdPrice)
            CalcSettleBnkAmt.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_WSSettleAmt, MYLanguage.Stc_WSSettleAmt)
            CalcListRefPrice.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ClientFwdRefPrice, MYLanguage.Stc_ClientFwdRefPrice)
            CalcExRateClient.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ClientFwdPrice, MYLanguage.Stc_ClientFwdPrice)
            CalcSettledAmt.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_ClientSettleAmt, MYLanguage.Stc_ClientSettleAmt)
        Else
            cmbFundCode.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_FundCode, MYLanguage.Stc_FundCode)
            CalcListRefPrice.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_FwdRefPrice, MYLanguage.Stc_FwdRefPrice)
            CalcExRateClient.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_FwdPrice, MYLanguage.Stc_FwdPrice)
            CalcSettledAmt.SuperTip = ModClientUtility.GetSuperTips(MYLanguage.Stt_SettleAmt, MYLanguage.Stc_SettleAmt)

        End If
    End Sub

    ''' <summary>
    ''' ApplyUTText must run after InitializeComponent, because it writes to controls the designer
    ''' creates.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            ApplyUTText()

            ' Only the fund, counterparty and currency-pair combos are wired for loading on
            ' demand. The hedge and settlement currency combos are not handled here.
            AddHandler cmbFundCode.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbFundCode.ProcessNewValue, AddressOf cmbControl_ProcessNewValue
            AddHandler cmbFI.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbFI.ProcessNewValue, AddressOf cmbControl_ProcessNewValue
            AddHandler cmbCurrPair.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbCurrPair.ProcessNewValue, AddressOf cmbControl_ProcessNewValue

            ' Groups controls for later checks. The wholesale set matches the standard set plus
            ' CalcListWSPrice. Each close set holds just one rate field: the client rate, or the
            ' bank rate in wholesale mode. objClose collects 20 entry controls.
            objValidate = {cmbFundCode, dtpTradeDate, dtpAccDate, dtpSpotDate, dtpMaturityDate, dtpFixDate, cmbFI, cmbCurrPair, cmbHedgeCurr, CalcFaceValue, CalcListRefPrice}
            objValidateClose = {CalcExRateClient}

            objValidateWS = {cmbFundCode, dtpTradeDate, dtpAccDate, dtpSpotDate, dtpMaturityDate, dtpFixDate, cmbFI, cmbCurrPair, cmbHedgeCurr, CalcFaceValue, CalcListWSPrice, CalcListRefPrice}
            objValidateWSClose = {CalcExRateBnk}
            objClose = {cmbFundCode, dtpTradeDate, dtpAccDate, dtpSpotDate, dtpMaturityDate, dtpFixDate, cmbFI, cmbCurrPair, cmbHedgeCurr, CalcFaceValue,
            chkAutoSettle, CalcExRateClient, CalcExRateBnk, rtbRemarks, CalcSettledAmt, CalcListRefPrice, CalcListWSPrice, CalcSettleBnkAmt, cmbSettledCurr, chkOvrRefPrice}
        Catch ex As Exception
            ' When HandleException returns True, the policy asks for a rethrow. A bare Throw keeps
            ' the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The combo is late-bound as Object, so name and properties are resolved at run time. If the
    ''' control's own Name is empty, the name on its properties is used instead. The upper-cased
    ''' name picks the query key, and a name not listed here loads nothing. v_sKey passes typed text
    ''' through as a filter.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        Try
            Dim sCMBName As String = v_ObjCmb.name
            If Len(sCMBName) = 0 Then sCMBName = v_ObjCmb.properties.name

            ' UCase makes the match case-insensitive. For example, "cmbFI" becomes "CMBFI" and
            ' loads the full counterparty list.
            Select Case UCase(sCMBName)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBFI"
                    QuickCMBLoad("COUNTERPARTYSDF_FULL", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCURRPAIR"
                    QuickCMBLoad("CURRENCYPAIRSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub cmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The dropdown button reloads the list on every press and then opens the popup. The
            ' list is never cached between openings.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCMB(sender, Nothing)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' Only the currency-pair ellipsis does anything. It opens a modal dialog, and
                ' Using disposes the dialog when it closes. The combo is not reloaded afterwards,
                ' so the list refreshes on the next dropdown press.
                Select Case UCase(sender.name)
                    Case "CMBCURRPAIR"
                        Using NewCurrencyPair As New FormCurrencyPairCalsavo
                            NewCurrencyPair.ShowDialog()
                        End Using
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub cmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' In VB, comparing a string with Nothing treats Nothing as an empty string. So empty
            ' text skips the reload, and any typed text is used as the lookup key before the popup
            ' opens.
            If sender.text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    '---- Initialize the component ----
    Private Sub UcRPCurrencyForwardBO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' LoadDataToComponenet runs before Init, so the combo lists and the dealer field are reset
        ' before Init runs.
        Try
            LoadDataToComponenet()
            Init()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    '---- Load Data to Components ----
    Public Sub LoadDataToComponenet()
        Try
            ' Clearing the data sources empties the lookup lists, so they are filled again on the
            ' next dropdown press or typed value.
            cmbFundCode.Properties.DataSource = Nothing
            cmbFI.Properties.DataSource = Nothing
            cmbCurrPair.Properties.DataSource = Nothing
            ' The dealer field is filled with the logged-in user's ID.
            txtDealer.Text = SecurityManager.CurrentUser.U_ID

            ' Clearing before adding means repeated calls do not duplicate entries. Index 0 is
            ' always the create-new text and index 1 the second transaction type.
            cmbTrnType.Properties.Items.Clear()
            cmbTrnType.Properties.Items.Add(StrCmbTrnTypeItem0)
            cmbTrnType.Properties.Items.Add(StrCmbTrnTypeItem1)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
