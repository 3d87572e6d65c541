' Partial user control for entering currency forward deals: it labels the screen, defines the deal
' table and the control sets to check, and loads its lookup lists on demand. Company settings and
' business dates are read into fields when the control is created, and bWSFlag switches the labels
' and validation between wholesale and fund modes. The counterparty and currency pair lookups
' start empty and are filled by LoadCMB when the user presses the drop-down button or types a
' value that is not in the list. On Load, Init runs and the lookup sources are cleared, so the
' next drop-down press queries them again.
Imports System.ComponentModel
Imports DevExpress.Data.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_RadarDerivative.DsProDevFo
Imports NordeTor

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Field initializers run in textual order before the body of New, so a company setting that
    ''' CInt or CBool cannot convert throws here, outside the constructor's Try block and its
    ''' exception policy.
    ''' </summary>
    Dim RoundMultiple As Integer = CInt(FendarenServices.UtilityService.GetCompanySetting("RoundOptionCash"))
    Dim bCycle2nd As Boolean = CBool(FendarenServices.UtilityService.GetCompanySetting("Cycle2nd"))
    Dim DTCFDeal As New DataTable
    Dim DTHolding As New DataTable
    Dim sGlobalCountryCode As String = FendarenServices.UtilityService.GetCompanySetting("GlobalCurrency")
    ''' <summary>
    ''' Fetches the business date through the utility service; the arguments are passed unchanged to
    ''' that service.
    ''' </summary>
    Dim dtBoBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(1, 0)
    ''' <summary>
    ''' Depends on the two fields above being initialized first: it asks for the work day one step
    ''' after dtBoBizDate, using the calendar of the global currency setting.
    ''' </summary>
    Dim dtNextBizDate As Date = FendarenServices.UtilityService.GetWorkDay(dtBoBizDate, 1, sGlobalCountryCode)
    Dim PlacementDT As New FoCurOrderTrnDataTable
    ''' <summary>
    ''' Screen state flags shared with the other methods of this class; they keep their initial
    ''' values until other code sets them.
    ''' </summary>
    Dim bNew As Boolean = True
    Dim bWSFlag As Boolean = CBool(FendarenServices.UtilityService.GetCompanySetting("WholeSaleFlag"))
    Dim bOpen As Boolean = True
    Dim bExcel As Boolean = False
    Dim bExcelCurrPair As Boolean = False
    Dim bCalculate As Boolean = False
    ''' <summary>
    ''' Message texts start empty and are filled by ApplyUIText, so they hold text only after the
    ''' constructor has called it.
    ''' </summary>
    Dim strLoading As String = ""
    Dim strReady As String = ""
    Dim strFailCreateStockSecurity As String = ""
    Dim strMsgConfirmDelete As String = ""
    Dim strConfirmDelete As String = ""
    Dim strMsgDataValidationFail As String = ""
    Dim strMsgHdrDataValidationFail As String = ""
    Dim bLoad As Boolean = False

    ''' <summary>
    ''' Sets every caption, label, grid column header and tooltip from the current language
    ''' resources, and stores the message texts in fields for later dialogs. It must run after
    ''' InitializeComponent because it writes to the designer-created controls.
    ''' </summary>
    Private Sub ApplyUIText()
        GcCcyFwd.Text = MYLanguage.Hdr_CurrencyForwardFO
        gcOrderInfo.Text = MYLanguage.Hdr_CurrencyFwdInfo
        gcRelatedInfo.Text = MYLanguage.Hdr_RelatedInformation
        gcReferencePrice.Text = MYLanguage.Hdr_RefForwardDetails
        grpUploadErrorList.Text = MYLanguage.Hdr_Error

        btnClear.Text = MYLanguage.Btn_Clear
        btnListHolding.Text = MYLanguage.Btn_Holding
        btnSave.Text = MYLanguage.Btn_Save
        btnList.Text = MYLanguage.Btn_List
        btnImport.Text = MYLanguage.Btn_Import

        strLoading = MYLanguage.Str_Loading
        strReady = MYLanguage.Str_Ready
        strFailCreateStockSecurity = MYLanguage.Str_FailToCreateStockSecurity
        strScreenCleared = MYLanguage.Str_ScreenCleared
        hdrDone = MYLanguage.Hdr_Done
        strMsgConfirmDelete = MYLanguage.Stc_AreYouSureToDelete
        strConfirmDelete = MYLanguage.Str_DeleteConfirmation
        strMsgDataValidationFail = MYLanguage.Str_MsgDataValidationFail
        strMsgHdrDataValidationFail = MYLanguage.Str_MsgHdrDataValidationFail

        LblTradeDate.Text = MYLanguage.Lbl_TradeDate
        lblSettleDate.Text = MYLanguage.Lbl_SettlementDate
        lblMaturityDate.Text = MYLanguage.Lbl_MaturityDate
        lblFixingDate.Text = MYLanguage.Lbl_FixingDateLBL
        lblCounterParty.Text = MYLanguage.Lbl_CounterParty
        lblCurrencyPair.Text = MYLanguage.Lbl_CurrencyPair
        lblHedgeCurr.Text = MYLanguage.Lbl_HedgeCurr
        lblSettledCurr.Text = MYLanguage.Lbl_SettlementCurrency
        lblListRefPrice.Text = MYLanguage.Lbl_FwdRefPrice
        lblListWSPrice.Text = MYLanguage.Lbl_WSFWDRefPrice
        lblExRateBnk.Text = MYLanguage.Lbl_FwdPrice
        lblDealer.Text = MYLanguage.Lbl_Dealer
        lblDealNo.Text = MYLanguage.Lbl_DealID
        lblTreasuryDealer.Text = MYLanguage.Lbl_TreasuryDealer
        lblStockCode.Text = MYLanguage.Lbl_StockCode
        lblTotalFV.Text = MYLanguage.Lbl_TotalFaceValue
        lblSettledAmt.Text = MYLanguage.Lbl_WSNetProceed
        lblText.Text = MYLanguage.Str_BndInstruction
        lblTotalRow.Text = MYLanguage.Lbl_TotalRow

        lblFwdFV.Text = "*" + MYLanguage.Str_FwdFaceValue
        lblTrnCode.Text = MYLanguage.Lbl_TransactionType
        ' These captions are fixed English strings, so they stay the same whatever language
        ' MYLanguage supplies.
        lblHedgeTagKey.Text = "Hedge Key:"

        lblRefNo.Text = "Reference No."
        lblValCode.text = MYLanguage.Lbl_ValuationCode
        lblCloseRefPrice.Text = "Close Ref. Price"
        chkValCode.Text = "Set as Val. Code"

        ' In wholesale mode the forward point field is labelled for the bank; otherwise it is
        ' labelled for the client.
        If bWSFlag = True Then
            lblFwdPointBnk.Text = MYLanguage.Lbl_FwdPointBank
        Else
            lblFwdPointBnk.Text = MYLanguage.Lbl_FwdPointClient
        End If

        GvPCM.Caption = MYLanguage.Col_PCM
        ' The same flag renames grid columns: in wholesale mode the fund column shows client codes
        ' and the net proceed column shows client net proceeds.
        If bWSFlag = True Then
            GvFund.Caption = MYLanguage.Col_ClientCode
            GvSettledAmt.Caption = MYLanguage.Col_ClientNetProceed
        Else
            GvFund.Caption = MYLanguage.Col_FundCode
            GvSettledAmt.Caption = MYLanguage.Col_NetProceed
        End If

        GvFaceValue.Caption = MYLanguage.Col_FaceValue
        GvProfit.Caption = MYLanguage.Col_Profit
        GvRemarks.Caption = MYLanguage.Col_Remarks
        GvClientRegion.Caption = MYLanguage.Col_ClientRegion
        GvClientType.Caption = MYLanguage.Col_ClientType
        GvInstructionID.Caption = MYLanguage.Col_InstructionID
        GvGrpID.Caption = MYLanguage.Col_ParcelID
        GvClientRefPrice.Caption = MYLanguage.Col_ClientFwdRefPrice
        GvMasterID.Caption = MYLanguage.Col_MasterID
        GvTrnCode.Caption = MYLanguage.Col_TranCode
        GvTradeDate.Caption = MYLanguage.Col_TradeDate
        GvSettleDate.Caption = MYLanguage.Col_SettlementDate
        GvMaturityDate.Caption = MYLanguage.Col_MaturityDate
        GvFixingDate.Caption = MYLanguage.Col_FixingDate
        GvCurrencyPair.Caption = MYLanguage.Col_CurrencyPair
        GvHedgeCurr.Caption = MYLanguage.Col_HedgeCurrency
        GvSettledCurr.Caption = MYLanguage.Col_SettleCurrency
        GvStockCode.Caption = MYLanguage.Col_StockCode
        GvCounterParty.Caption = MYLanguage.Col_CounterParty
        GvForwardPrice.Caption = MYLanguage.Col_FwdPrice
        GvVetoErr.Caption = MYLanguage.Col_Veto


        GvRefNo.Caption = "Reference No."
        GvValCode.Caption = "Valuation Code"
        GvCloseRefPrice.Caption = "Close Ref. Price"

        btnClear.SuperTip = GetSuperTips(MYLanguage.Stt_Clear, MYLanguage.Stc_Clear)
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_ClickToSave)
        btnList.SuperTip = GetSuperTips(MYLanguage.Stt_List, MYLanguage.Stc_List)
        btnImport.SuperTip = GetSuperTips(MYLanguage.Stt_Import, MYLanguage.Stc_ImportTrnFrmExcel)
        btnListHolding.SuperTip = GetSuperTips(MYLanguage.Stt_HoldingList, MYLanguage.Stc_HoldingList)
        btnRefresh.SuperTip = GetSuperTips(MYLanguage.Stt_Refresh, MYLanguage.Stc_Refresh)

        dtpTradeDate.SuperTip = GetSuperTips(MYLanguage.Stt_TradeDate, MYLanguage.Stc_TradeDate)
        dtpSpotDate.SuperTip = GetSuperTips(MYLanguage.Stt_SettlementDate, MYLanguage.Stc_SettlementDate)
        dtpMaturityDate.SuperTip = GetSuperTips(MYLanguage.Stt_MaturityDate, MYLanguage.Stc_MaturityDate)
        dtpFixingDate.SuperTip = GetSuperTips(MYLanguage.Stt_FixingDate, MYLanguage.Stc_FixingDate)
        cmbFI.SuperTip = GetSuperTips(MYLanguage.Stt_FinancialInstitution, MYLanguage.Stc_FinancialInstitution)
        cmbCurrPair.SuperTip = GetSuperTips(MYLanguage.Stt_CurrencyPair, MYLanguage.Stc_CurrencyPair)
        cmbHedgeCurr.SuperTip = GetSuperTips(MYLanguage.Stt_HedgeCurr, MYLanguage.Stc_HedgeCurr)
        cmbSettledCurr.SuperTip = GetSuperTips(MYLanguage.Stt_SettlementCurrency, MYLanguage.Stc_SettlementCurrency)
        CalcFwdPointBnk.SuperTip = GetSuperTips(MYLanguage.Stt_FwdPointBank, MYLanguage.Stc_FwdPointBank)
        CalcExRateBnk.SuperTip = GetSuperTips(MYLanguage.Stt_FwdPrice, MYLanguage.Stc_FwdPrice)
        txtTreasuryDealer.SuperTip = GetSuperTips(MYLanguage.Stt_TreasuryDealer, MYLanguage.Stc_TreasuryDealer)
        CalcTotalAmt.SuperTip = GetSuperTips(MYLanguage.Stt_UnitFaceValue, MYLanguage.Stc_UnitFaceValue)
        CalcSettleAmt.SuperTip = GetSuperTips(MYLanguage.Stt_WSSettleAmt, MYLanguage.Stc_WSSettleAmt)

        ' Only one field in each branch gets its mode-specific tooltip: CalcListWSPrice in
        ' wholesale mode, CalcCloseRefPrice otherwise.
        If bWSFlag = True Then
            CalcListRefPrice.SuperTip = GetSuperTips(MYLanguage.Stt_ClientFwdRefPrice, MYLanguage.Stc_ClientFwdRefPrice)
            CalcListWSPrice.SuperTip = GetSuperTips(MYLanguage.Stt_WSFwdRefPrice, MYLanguage.Stc_WSFwdRefPrice)
        Else
            CalcListRefPrice.SuperTip = GetSuperTips(MYLanguage.Stt_FwdRefPrice, MYLanguage.Stc_FwdRefPrice)
            CalcCloseRefPrice.SuperTip = GetSuperTips("Adjusted Close Forward Reference Price", "Please Enter Closing Contract Adjusted Forward Reference Price")
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: InitializeComponent creates the controls, ApplyUIText labels them, and
    ''' only then are the handlers attached and the validation arrays built from those controls.
    ''' </summary>
    Public Sub New()
        Try
            ' This call is required by the designer.
            InitializeComponent()
            ApplyUIText()

            ' Only cmbFI and cmbCurrPair are wired to the shared lookup handlers; a combo not
            ' wired here never reaches LoadCMB through these events.
            AddHandler cmbFI.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbFI.ProcessNewValue, AddressOf cmbControl_ProcessNewValue
            AddHandler cmbCurrPair.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbCurrPair.ProcessNewValue, AddressOf cmbControl_ProcessNewValue

            ' Column list for DTCFDeal: entries are separated by "|", and some add a type and a
            ' further value after commas, which QuickDTColumn reads to build the table columns.
            Dim strCols As String = "qRepresentativeID|qFundCode|DEV_FaceValue,Double,0|fRefPrice,Decimal,0|SettledAmt,Double,0|WSProfit,Double,0|"
            strCols += "Remarks|ClientRegion|ClientType|qInstructionID|qGroupID|qCurTrnID|qMasterID|qTrnCode|ForwardPrice,Decimal|"
            strCols += "TradeDate,Date|SettleDate,Date|MaturityDate,Date|FixingDate,Date|qCPCode|CurrencyPair|HedgeCurrency|SettledCurrency|qStockCode|Veto,Boolean|VetoErr|ValCode|ReferenceNo"
            QuickDTColumn(DTCFDeal, strCols)
            ' Four control sets: the standard open set checks CalcListRefPrice, while the
            ' wholesale open set checks CalcListWSPrice and CalcTotalAmt instead; both close sets
            ' check CalcExRateBnk, plus the close reference price or the settle amount
            ' respectively.
            objValidate = {dtpTradeDate, dtpSpotDate, dtpMaturityDate, dtpFixingDate, cmbFI, cmbCurrPair, cmbHedgeCurr, CalcListRefPrice}
            objValidateWS = {dtpTradeDate, dtpSpotDate, dtpMaturityDate, dtpFixingDate, cmbFI, cmbCurrPair, cmbHedgeCurr, CalcListWSPrice, CalcTotalAmt}
            objValidateClose = {CalcExRateBnk, CalcCloseRefPrice}   'For Close
            objValidateWSClose = {CalcExRateBnk, CalcSettleAmt}     'For WS Close

            Init()
        Catch ex As Exception
            ' HandleException returns True when the configured policy asks for a rethrow; the bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the lookup source from the control's name, uppercased so that case does not matter.
    ''' v_sKey is Nothing when called from the drop-down button, or the typed text when called from
    ''' ProcessNewValue. Names that match no Case load nothing and raise no error.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        Try
            ' v_ObjCmb is late bound, so the name and properties members are resolved at run time.
            Dim sCmbName As String = v_ObjCmb.name

            ' A control with an empty name falls back to the name of its Properties object, so the
            ' Select below still gets a name to match.
            If Len(sCmbName) = 0 Then
                sCmbName = v_ObjCmb.properties.name
            End If
            Select Case UCase(sCmbName)
                Case "CMBFUNDCODE"
                    ' The fund list is restricted to funds returned for the current user; single
                    ' quotes in the user ID are doubled so the ID stays inside the SQL string
                    ' literal.
                    ModClientUtility.QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, " qFundCode IN (SELECT qFundCode  FROM dbo.fn_GetFundListByUser('" & Replace(SecurityManager.CurrentUser.U_ID, "'", "''") & "') AS Fund)", Nothing, Nothing, Nothing, 0, 0)
                Case "CMBFI"
                    ModClientUtility.QuickCMBLoad("COUNTERPARTYSDF_FULL", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBREPRESENTATIVE"
                    ModClientUtility.QuickCMBLoad("REPRESENTATIVESDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                ' Two control names share one source: for example cmbCurrPair becomes
                ' "CMBCURRPAIR" and loads CURRENCYPAIRSDF, exactly like a control named
                ' cmbCurrencyPair.
                Case "CMBCURRPAIR"
                    ModClientUtility.QuickCMBLoad("CURRENCYPAIRSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBCURRENCYPAIR"
                    ModClientUtility.QuickCMBLoad("CURRENCYPAIRSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                ' Matches the CMBFI case: both names load the full counterparty list.
                Case "CMBCOUNTERPARTY"
                    ModClientUtility.QuickCMBLoad("COUNTERPARTYSDF_FULL", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Pressing the drop-down reloads the list on every press before opening it, so the popup
    ''' reflects the data at that moment rather than a cached list.
    ''' </summary>
    Private Sub cmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Combo Then
                LoadCMB(sender)
                sender.ShowPopup()
            Else
                ' The plus button opens currency pair maintenance only for cmbCurrPair. The list
                ' is not refreshed after the dialog closes until the drop-down button is pressed.
                If e.Button.Kind = ButtonPredefines.Plus Then
                    Select Case UCase(sender.Name)
                        Case "CMBCURRPAIR"
                            ' Using disposes the maintenance dialog once ShowDialog returns.
                            Using frm As New FormCurrencyPairCalsavo
                                With frm
                                    .ShowDialog()
                                End With
                            End Using
                    End Select
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the user enters text that is not among the list values: the lookup is queried
    ''' again with that text as the key and the popup is reopened.
    ''' </summary>
    Private Sub cmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        'For DEV_FO, combobox should also can append value
        Try
            ' Comparing a string with Nothing in VB treats Nothing as an empty string, so blank
            ' text skips the reload.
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

    ''' <summary>
    ''' Init runs first, then LoadDataToComponent clears the lookup sources and fills in the dealer.
    ''' </summary>
    Private Sub UcRPCurrencyForward_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Init()
            LoadDataToComponent()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Public, so it can be called again to reset the lookups and the dealer field outside of Load.
    ''' </summary>
    Public Sub LoadDataToComponent()
        Try
            ' Clearing both data sources empties the lists until the drop-down button or a typed
            ' value makes LoadCMB fill them again.
            CType(cmbFI.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Nothing
            CType(cmbCurrPair.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = Nothing
            ' The dealer defaults to the logged-in user's ID each time this runs, replacing
            ' whatever text the field held.
            txtDealer.Text = SecurityManager.CurrentUser.U_ID

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
