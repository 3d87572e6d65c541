' Runs a data-entry control that records a BND P2P transaction. The user picks fund, stock, master
' ID, accounting type and counterparty from lookups that load on demand, enters unit, price and
' charges, and the control works out cost, net proceed, daily profit and income before sending
' everything to RadarPortFolioService.AddBNDP2PTrn. Lookups fill only through LoadCmbCtrl, when
' the ellipsis is pressed or text is typed. Edit-value handlers chain: unit or price sets cost,
' cost and the other amounts set net proceed, and fund, stock or accounting-date changes re-read
' the exchange rate. The bCalc flag is lowered while Init resets the fields so those handlers do
' not recompute from half-reset values; Init runs again after each save and on reset.
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.XtraEditors.Mask
Imports PelnoVik
Public Class UcRPP2PNotesTran
    ''' <summary>
    ''' Business date read once when the control is created. Init copies it into all four date
    ''' pickers, and the master-ID data and income calculations compare the accounting work day
    ''' against it to choose the sentinel history date.
    ''' </summary>
    Dim dtBizDate As Date = PelnoVik.FendarenServices.UtilityService.GetBoBizDate(0, 0)
    ''' <summary>
    ''' Starts equal to the business date and is replaced by GetCloseCycle with the business date
    ''' for the fund/stock close cycle; only the master-ID lookup filter compares against it.
    ''' </summary>
    Dim dtCycleDate As Date = PelnoVik.FendarenServices.UtilityService.GetBoBizDate(0, 0)
    ''' <summary>
    ''' Close cycle for the current fund and stock, kept from the last call when either of them is
    ''' blank.
    ''' </summary>
    Dim iCycle As Integer = 0
    ''' <summary>
    ''' Gate for the recalculation handlers. It is False while Init writes defaults and True
    ''' otherwise, so resetting the form does not trigger cost, net-proceed or daily-profit
    ''' calculations.
    ''' </summary>
    Dim bCalc As Boolean = False
    ''' <summary>
    ''' ApplyUI runs before the AddHandler calls and ends in Init, so the form is already reset when
    ''' the lookup handlers are attached. The Handles-clause handlers are live during that reset,
    ''' which is why Init lowers bCalc.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ApplyUI()
        ' All five lookups share the same two handlers: the ellipsis button loads the full list,
        ' and typing loads a list filtered by the typed text.
        AddHandler cmbCPCode.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler cmbCPCode.ButtonPressed, AddressOf comboControl_ButtonPressed

        AddHandler cmbFundCode.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler cmbFundCode.ButtonPressed, AddressOf comboControl_ButtonPressed

        AddHandler cmbInvType.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbInvType.ProcessNewValue, AddressOf comboControl_ProcessNewValue

        AddHandler cmbMasterID.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler cmbMasterID.ButtonPressed, AddressOf comboControl_ButtonPressed

        AddHandler cmbStockCode.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbStockCode.ProcessNewValue, AddressOf comboControl_ProcessNewValue
    End Sub

    ''' <summary>
    ''' Sets captions and super tips, mostly from the MainMdl.MYLanguage resource but with several
    ''' English literals, then resets the form.
    ''' </summary>
    Private Sub ApplyUI()
        labelAccDate.Text = MainMdl.MYLanguage.Lbl_AccountingDate
        LabelAmorAccre.Text = MainMdl.MYLanguage.Lbl_AmortAccre
        LabelAmount.Text = MainMdl.MYLanguage.Lbl_NetProceed
        LabelEventID.Text = MainMdl.MYLanguage.Lbl_EventDeclareID
        LabelExpenses.Text = MainMdl.MYLanguage.Lbl_Expenses
        LabelFund1.Text = MainMdl.MYLanguage.Lbl_FundCode
        LabelStock1.Text = MainMdl.MYLanguage.Lbl_StockCode
        LabelMasterID.Text = MainMdl.MYLanguage.Lbl_MasterID
        LabelPreAcq.Text = MainMdl.MYLanguage.Lbl_PreAcq
        LabelPrice.Text = MainMdl.MYLanguage.Lbl_Price
        LabelReversalDate.Text = MainMdl.MYLanguage.Lbl_ReversalDate
        LabelUnit.Text = MainMdl.MYLanguage.Lbl_UnitFaceValue
        LabelValueDate.Text = MainMdl.MYLanguage.Lbl_ValueDate
        LabelYield.Text = MainMdl.MYLanguage.Lbl_Yield
        LabelCPCode.Text = MainMdl.MYLanguage.Lbl_CounterPartyCode
        LabelInvestmentType.Text = MainMdl.MYLanguage.Lbl_AccountingType
        LabelIncome.Text = MainMdl.MYLanguage.Lbl_Income
        LblRemarks.Text = MainMdl.MYLanguage.Lbl_Remarks
        LabelExchgRate.Text = MainMdl.MYLanguage.Lbl_ExchangeRate
        LabelCost.Text = MainMdl.MYLanguage.Lbl_Cost
        LabelGains.Text = "Default Loss"
        lblMaturityDate.Text = MainMdl.MYLanguage.Lbl_MaturityDate
        LabelDailyProfit.Text = "Daily Profit"

        ChkTranMethod.Text = MainMdl.MYLanguage.Str_AverageMethod
        ChkDefaultPayment.Text = "Default Payment"
        BtnSave.Text = MainMdl.MYLanguage.Btn_Save
        btnReset.Text = MainMdl.MYLanguage.Btn_Reset
        ChkNew.Text = MainMdl.MYLanguage.Stt_New

        cmbFundCode.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_FundCode, MainMdl.MYLanguage.Stc_FundCode)
        cmbStockCode.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_StockCode, MainMdl.MYLanguage.Stc_StockCode)
        dtpAccDate.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_AccountDate, MainMdl.MYLanguage.Stc_AccountDate)
        dtpValueDate.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_ValueDate, MainMdl.MYLanguage.Stc_ValueDate)
        cmbMasterID.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_MasterID, MainMdl.MYLanguage.Stc_MasterID)
        cmbInvType.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_InvType, MainMdl.MYLanguage.Stc_InvType)
        cmbCPCode.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_CounterPartyCode, MainMdl.MYLanguage.Stc_CounterPartyCode)

        TxtUnit.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_UnitFaceValue, MainMdl.MYLanguage.Stc_UnitFaceValue)
        TxtPrice.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Price, MainMdl.MYLanguage.Stc_Price)
        TextYield.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_PurchaseYield, MainMdl.MYLanguage.Stc_PurchaseYield)
        txtSCNetProceed.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_NetProceed, MainMdl.MYLanguage.Stc_NetProceed)
        TxtExpenses.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Expenses, MainMdl.MYLanguage.Stc_Expenses)
        TxtAmortAccre.SuperTip = ModClientUtility.GetSuperTips("Amortisation/Accretion", "Please Enter Amortisation/Accretion Amount")
        txtPreAcq.SuperTip = ModClientUtility.GetSuperTips("Pre-Acqusition Interest", "Pre-Acqusition Interest")
        txtIncome.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Income, MainMdl.MYLanguage.Stt_Income)
        txtExchgRate.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Exchange, MainMdl.MYLanguage.Stc_ExchangeRate)
        lstRemarks.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Col_Remarks, "Please Enter Remarks")

        txtCost.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Cost, MainMdl.MYLanguage.Stc_Cost)
        txtGains.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Gains, MainMdl.MYLanguage.Stc_Gains)
        BtnSave.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Save, MainMdl.MYLanguage.Stc_Save)
        btnReset.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_Reset, MainMdl.MYLanguage.Stc_Reset)
        BtnCalcIncomeProfit.SuperTip = ModClientUtility.GetSuperTips("Calculate Income Profit", "Calculate Income Profit to Received")
        ChkTranMethod.SuperTip = ModClientUtility.GetSuperTips("Average Method", "Forced Average Method for Fund Setting as Parcel Method")
        dtpMaturityDate.SuperTip = ModClientUtility.GetSuperTips(MainMdl.MYLanguage.Stt_MaturityDate, MainMdl.MYLanguage.Stc_MaturityDate)
        txtDailyProfit.SuperTip = ModClientUtility.GetSuperTips("Daily Profit", "One Day Profit for Accrual Purposes")
        ChkDefaultPayment.SuperTip = ModClientUtility.GetSuperTips("Default Payment", "Close the Trade as Loss due to Default Payment")


        ' Called here so the constructor leaves the form in its default state.
        Init()
    End Sub
    ''' <summary>
    ''' Restores every input, flag and date to its default. Numbers are assigned to Text, so they
    ''' pass through the editors' string conversion.
    ''' </summary>
    Private Sub Init()
        ' Lowered first because each Text and SetMyValue below raises EditValueChanged, and the
        ' amount handlers would otherwise recompute from fields still being reset.
        bCalc = False
        TxtAmortAccre.Text = 0.0
        TxtExpenses.Text = 0.0
        ' With price 100, cost equals unit: unit 50,000 gives 50,000 * 100 / 100 = 50,000.
        TxtPrice.Text = 100
        TextYield.Text = 0.0
        txtSCNetProceed.Text = 0.0
        TxtUnit.Text = 0.0
        txtPreAcq.Text = 0.0
        txtIncome.Text = 0.0
        ' The exchange rate stays at 1 until GetExchgRate finds both a fund and a stock.
        txtExchgRate.Text = 1.0
        txtGains.Text = 0.0
        txtCost.Text = 0.0
        txtDailyProfit.Text = 0.0
        lstRemarks.Text = ""


        ' Reversal date stays disabled until an event ID other than N is chosen.
        ' Amortisation/accretion and pre-acquisition are hidden and disabled, so their zeros enter
        ' net proceed unchanged.
        dtpReversalDate.Enabled = False
        TxtExpenses.Enabled = True
        TxtAmortAccre.Enabled = False
        txtPreAcq.Enabled = False
        txtIncome.Enabled = True
        txtGains.Enabled = False

        TxtExpenses.Visible = True
        TxtAmortAccre.Visible = False
        txtPreAcq.Visible = False
        txtIncome.Visible = True
        ' Daily profit and cost are computed fields and cannot be edited by the user.
        txtDailyProfit.Enabled = False
        txtCost.Enabled = False

        LabelExpenses.Visible = True
        LabelAmorAccre.Visible = False
        LabelPreAcq.Visible = False
        LabelIncome.Visible = True
        ' The average-method box is hidden here, and this control never sets it visible again.
        ChkTranMethod.Visible = False
        ' If the box was checked, unchecking it here also resets gains to zero through its
        ' CheckedChanged handler.
        ChkDefaultPayment.Checked = False
        dtpMaturityDate.Enabled = False

        ' The dates are set before the lookups are cleared. If the accounting date changes here
        ' while a fund and stock are still selected, the exchange rate is re-read over the default
        ' of 1.
        dtpAccDate.DateTime = dtBizDate
        dtpReversalDate.DateTime = dtpAccDate.DateTime
        dtpValueDate.DateTime = dtpAccDate.DateTime
        dtpMaturityDate.DateTime = dtpAccDate.DateTime

        ' Clearing the lookups fires their EditValueChanged handlers, and the handlers present all
        ' skip blank values.
        cmbStockCode.SetMyValue("")
        cmbMasterID.SetMyValue("")
        cmbFundCode.SetMyValue("")
        cmbInvType.SetMyValue("")
        cmbCPCode.SetMyValue("")

        ' Removes error marks left by an earlier validation attempt.
        RemoveCtrlValidation()
        ' Raised only after every default is in place.
        bCalc = True
    End Sub
    ''' <summary>
    ''' Fills a lookup on demand, choosing the query by the control's Name string, so a renamed
    ''' control falls through the Select Case and loads nothing. v_skey, when given, is the typed
    ''' text passed on as the search key.
    ''' </summary>
    Private Sub LoadCmbCtrl(v_ObjCtrl As DevExpress.XtraEditors.LookUpEdit, Optional v_skey As String = Nothing)
        Dim ObjCtrlProp As DevExpress.XtraEditors.Properties.PopupBaseProperties

        ObjCtrlProp = v_ObjCtrl.Properties

        Dim SqlFieldList As String
        Dim GrdFieldList As String
        Dim GrdColWidth As String
        Dim tbCMB As New PelnoVik.RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable

        Try
            Select Case v_ObjCtrl.Name
                Case "cmbInvType"
                    ModClientUtility.QuickCMBLoad("INVESTMENTTYPE", v_ObjCtrl, v_skey, "", Nothing, Nothing, Nothing, 0, 0)
                Case "cmbFundCode"
                    ModClientUtility.QuickCMBLoad("FUNDSDF", v_ObjCtrl, v_skey, "", Nothing, Nothing, Nothing, 0, 0)
                Case "cmbStockCode"
                    ' The stock list holds active BND securities of bond type '27' whose maturity
                    ' is on or after the business date, which is re-read from the service at each
                    ' load.
                    ModClientUtility.QuickCMBLoad("BNDSECURITYPDF", v_ObjCtrl, v_skey, "qProductType = 'BND' and Inactive =0 and qBondType = '27' and MaturityDate >='" & ModClientUtility.DbDate(FendarenServices.UtilityService.GetBoBizDate(0, 0)) & "'", Nothing, Nothing, Nothing, 0, 0)
                Case "cmbCPCode"
                    ' The three pipe-separated strings pair up by position (database field, grid
                    ' caption, column width), so each must keep the same number of segments.
                    SqlFieldList = "qCPCode|CPName"
                    GrdFieldList = "Counter Party Code|Counter Party Name"
                    GrdColWidth = "100|250"
                    tbCMB = FendarenServices.UtilityService.GetLookUpData(SqlFieldList, "aaDORDAVIOCounterPartyCalsavo", v_skey, "Inactive =0 And qCPType in (2,3,4)", Nothing, Nothing)
                    ModClientUtility.SetCMB(v_ObjCtrl, tbCMB, SqlFieldList, GrdFieldList, GrdColWidth, 0, 0)
                Case "cmbMasterID"
                    ' Refreshes dtCycleDate for the chosen fund and stock before the filter below
                    ' uses it.
                    GetCloseCycle()
                    ' When the accounting work day equals the close-cycle date, the sentinel
                    ' history date replaces the work day. Fund and stock are quoted with single
                    ' quotes doubled, and a blank combo becomes an empty string through the
                    ' leading concatenation. The list shows master ID, purchase date and unit.
                    ModClientUtility.QuickCMBLoad("MASTERID", v_ObjCtrl, v_skey, "HistoryDate ='" & IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtCycleDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY")) & _
                                                     "' AND qFundCode ='" & Replace("" & cmbFundCode.EditValue, "'", "''") & "' AND qStockCode ='" & Replace("" & cmbStockCode.EditValue, "'", "''") & "'", _
                                                     "qMasterID|PurchaseDate|UnitFaceValue", "Master ID|Purchase Date|Unit", "250|100|100", 0, 0)
            End Select

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; otherwise the error
            ' is absorbed and the control stays as it was. The same pattern is used by every
            ' handler below.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the ellipsis button loads the list, then the late-bound showpopup opens the list just
    ''' filled; other buttons keep their default behaviour.
    ''' </summary>
    Private Sub comboControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmbCtrl(sender)
                sender.showpopup
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub comboControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' In VB, comparing a String with Nothing treats Nothing as empty, so empty text is
            ' skipped and typing never triggers an unfiltered load.
            If sender.text <> Nothing Then
                LoadCmbCtrl(sender, sender.text)
                sender.showpopup
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Needs both fund and stock. The rate converts from the stock's currency to the fund's as of
    ''' the accounting date, using the fund's FXSource setting. Because the fund, stock and
    ''' accounting-date handlers all call this, changing any of them overwrites a manually entered
    ''' rate.
    ''' </summary>
    Private Sub GetExchgRate()
        Dim sBase As String = ""
        Dim sTarget As String = ""
        Dim inxchRate As Integer = 0
        If cmbFundCode.EditValue <> "" And cmbStockCode.EditValue <> "" Then
            sBase = FendarenServices.UtilityService.GetStockCurrency(cmbStockCode.EditValue)
            sTarget = FendarenServices.UtilityService.GetFundCurrency(cmbFundCode.EditValue)
            inxchRate = FendarenServices.UtilityService.GetDesc("FXSource", "aaDORDAVIOFundCalsavo", "qFundCode", cmbFundCode.Text, "")
            txtExchgRate.Text = FendarenServices.UtilityService.GetExchangeRate(dtpAccDate.EditValue, sTarget, sBase, 1, "T", 1, "", "", inxchRate)
        End If
    End Sub
    ''' <summary>
    ''' Leaves iCycle and dtCycleDate unchanged when fund or stock is blank, so the cycle date from
    ''' an earlier pair can remain.
    ''' </summary>
    Private Sub GetCloseCycle()
        If cmbFundCode.EditValue <> "" And cmbStockCode.EditValue <> "" Then
            iCycle = FendarenServices.UtilityService.GetCloseCycle(cmbFundCode.EditValue, cmbStockCode.EditValue)
            dtCycleDate = FendarenServices.UtilityService.GetBoBizDate(iCycle, 0)
        End If
    End Sub
    ''' <summary>
    ''' Clears error markers from the listed inputs only; the date pickers, remarks and daily profit
    ''' are not in the list.
    ''' </summary>
    Private Sub RemoveCtrlValidation()

        For Each Ctrl In {cmbFundCode, cmbStockCode, cmbMasterID, cmbInvType, cmbCPCode, TxtUnit, TxtPrice, TextYield, txtSCNetProceed, txtExchgRate, TxtExpenses, TxtAmortAccre, txtPreAcq, txtIncome, txtCost, txtGains}
            DxVMultipurposeTrn.RemoveControlError(Ctrl)

        Next
    End Sub


    ''' <summary>
    ''' New mode fixes the event ID to N and locks the combo, and setting N also disables the
    ''' reversal date through cmbEventID_EditValueChanged. Only the English button caption differs
    ''' between Save and Edit; BtnSave_Click does the same work in both modes.
    ''' </summary>
    Private Sub ChkNew_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNew.CheckedChanged
        Try

            If ChkNew.Checked Then
                cmbEventID.SetMyValue("N")
                cmbEventID.Enabled = False
                BtnSave.Text = "Save"
            Else
                cmbEventID.SetMyValue("")
                cmbEventID.Enabled = True
                BtnSave.Text = "Edit"
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub
    ''' <summary>
    ''' When checked, the save sends transaction method 5 instead of 0, and the master ID is blanked
    ''' and locked so an empty master ID is passed.
    ''' </summary>
    Private Sub ChkTranMethod_CheckedChanged(sender As Object, e As EventArgs) Handles ChkTranMethod.CheckedChanged
        Try

            If ChkTranMethod.Checked Then
                cmbMasterID.EditValue = ""
                cmbMasterID.Enabled = False
            Else
                cmbMasterID.Enabled = True
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Saves only when the validation provider passes and the user confirms with OK. After the
    ''' service call it reports Done and calls Init, so every field goes back to its default.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If DxVMultipurposeTrn.Validate Then
                If MsgBox("Would you like to continue save?", MsgBoxStyle.OkCancel, "Confirm Saving") = MsgBoxResult.Ok Then
                    Dim TranMethod As Integer
                    ' The first row of the bond view supplies LCD for the last argument. If the
                    ' stock returns no row, bnd(0) throws and the error goes to the presentation
                    ' policy.
                    Dim bnd As New RS_CALSAVOBond.dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable
                    bnd = FendarenServices.CALSAVOBondService.GetBndSecuritysByStockCodeView(cmbStockCode.Text)
                    TranMethod = IIf(ChkTranMethod.Checked, 5, 0)

                    Dim dtvaluedate As Date
                    ' A negative unit passes the screen value date as the last argument; a zero or
                    ' positive unit passes the bond's LCD.
                    If TxtUnit.EditValue < 0 Then
                        dtvaluedate = dtpValueDate.DateTime
                    Else
                        dtvaluedate = bnd(0).LCD
                    End If

                    ' A zero yield is sent as 1, and the amounts are passed from the editors'
                    ' Text.
                    PelnoVik.FendarenServices.RadarPortFolioService.AddBNDP2PTrn(cmbFundCode.EditValue, cmbStockCode.EditValue, cmbMasterID.EditValue, TranMethod, dtpAccDate.DateTime, dtpValueDate.DateTime, dtpReversalDate.DateTime, TxtUnit.Text, TxtPrice.Text, IIf(TextYield.EditValue = 0, 1, TextYield.EditValue), txtSCNetProceed.Text, TxtExpenses.Text, TxtAmortAccre.Text, txtPreAcq.Text, lstRemarks.Text, dtpMaturityDate.DateTime, txtExchgRate.Text, txtIncome.Text, cmbInvType.EditValue, "", cmbCPCode.EditValue, txtCost.Text, txtGains.Text, txtDailyProfit.Text, dtvaluedate)

                    MsgBox("Done", MsgBoxStyle.Information, "Multipurpose Transaction")
                    Init()
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Any event ID other than N, including blank, enables the reversal date.
    ''' </summary>
    Private Sub cmbEventID_EditValueChanged(sender As Object, e As EventArgs) Handles cmbEventID.EditValueChanged
        Try
            If cmbEventID.EditValue = "N" Then
                dtpReversalDate.Enabled = False
            Else
                dtpReversalDate.Enabled = True
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sets maturity date from the first matching security's EffectiveMaturity, and keeps the
    ''' previous date when no row is found. For any non-blank stock the exchange rate is refreshed
    ''' either way.
    ''' </summary>
    Private Sub cmbStockCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbStockCode.EditValueChanged
        Try

            If cmbStockCode.EditValue <> "" Then
                Dim bnd As New RS_CALSAVOBond.dsCALSAVOBond.aaBndSecurityPdfDataTable
                bnd = FendarenServices.CALSAVOBondService.GetBndSecurityByStockCode(cmbStockCode.EditValue)
                If bnd.Rows.Count > 0 Then
                    dtpMaturityDate.DateTime = bnd(0).EffectiveMaturity

                End If
                GetExchgRate()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            Init()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reads accounting type, purchase YTM and MaturityProfit for the chosen master ID from
    ''' position history. The history date is the accounting work day, or the sentinel when that day
    ''' equals dtBizDate, the same rule BtnCalcIncomeProfit uses. If a value cannot be converted,
    ''' CDbl throws and the error goes to the presentation policy.
    ''' </summary>
    Private Sub cmbMasterID_EditValueChanged(sender As Object, e As EventArgs) Handles cmbMasterID.EditValueChanged
        Try

            If cmbMasterID.EditValue <> "" And cmbMasterID.EditValue IsNot Nothing Then
                cmbInvType.SetMyValue(FendarenServices.UtilityService.GetDesc("qInvType", "LorvoVexPositionMstHst", "qMasterID", cmbMasterID.EditValue, " And HistoryDate = '" & IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtBizDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY")) & "'"))
                TextYield.Text = CDbl(FendarenServices.UtilityService.GetDesc("PurchaseYTM", "LorvoVexPositionMstHst", "qMasterID", cmbMasterID.EditValue, " And HistoryDate = '" & IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtBizDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY")) & "'"))
                txtDailyProfit.Text = CDbl(FendarenServices.UtilityService.GetDesc("MaturityProfit", "LorvoVexPositionMstHst", "qMasterID", cmbMasterID.EditValue, " And HistoryDate = '" & IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtBizDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY")) & "'"))

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Derives an accounting type from the fund only while no master ID is chosen, so a type
    ''' already set from a master ID is not overwritten.
    ''' </summary>
    Private Sub cmbFundCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged
        Try

            If cmbFundCode.EditValue <> "" And cmbFundCode.EditValue IsNot Nothing Then
                If cmbMasterID.EditValue = "" Then
                    cmbInvType.SetMyValue(FendarenServices.UtilityService.GetTranInvType(cmbFundCode.EditValue, "", "BND", dtpAccDate.EditValue, "", True))
                End If

                GetExchgRate()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The accounting date is the rate date, so the rate is re-read; the close cycle and master-ID
    ''' data are not refreshed here.
    ''' </summary>
    Private Sub dtpAccDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpAccDate.EditValueChanged
        Try

            GetExchgRate()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Net proceed = -cost - expenses + amortisation/accretion - pre-acquisition + income + gains,
    ''' each rounded to 2 places half away from zero. Example: cost 99,500, expenses 50, income
    ''' 1,200 and the rest 0 give -98,350. Because txtCost is in this list, a unit or price change
    ''' reaches here through cost. A blank or non-numeric field makes CDec throw.
    ''' </summary>
    Private Sub Txt_EditValueChanged(sender As Object, e As EventArgs) Handles txtGains.EditValueChanged, txtCost.EditValueChanged, txtIncome.EditValueChanged, txtPreAcq.EditValueChanged, TxtAmortAccre.EditValueChanged, TxtExpenses.EditValueChanged
        Try
            If bCalc = True Then
                txtSCNetProceed.Text = ((-Math.Round(CDec(txtCost.Text), 2, MidpointRounding.AwayFromZero)) - Math.Round(CDec(TxtExpenses.Text), 2, MidpointRounding.AwayFromZero) + Math.Round(CDec(TxtAmortAccre.Text), 2, MidpointRounding.AwayFromZero) - Math.Round(CDec(txtPreAcq.Text), 2, MidpointRounding.AwayFromZero) + Math.Round(CDec(txtIncome.Text), 2, MidpointRounding.AwayFromZero) + Math.Round(CDec(txtGains.Text), 2, MidpointRounding.AwayFromZero))
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Cost = unit * price / 100, rounded to 2 places. Example: unit 100,000 at price 99.5 gives
    ''' 99,500. Writing txtCost then triggers the net-proceed recalculation.
    ''' </summary>
    Private Sub TxtCost_EditValueChanged(sender As Object, e As EventArgs) Handles TxtPrice.EditValueChanged, TxtUnit.EditValueChanged
        Try
            If bCalc = True Then
                txtCost.Text = Math.Round((CDec(TxtUnit.Text) * CDec(TxtPrice.Text)) / 100, 2, MidpointRounding.AwayFromZero)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Also handles TxtUnit changes, alongside the cost handler. A positive unit sets daily profit
    ''' from the stock's Coupon, and zero or negative sets 0. The bond view is fetched before the
    ''' bCalc test, so it is read even while Init is resetting.
    ''' </summary>
    Private Sub TxtDailyProfit_EditValueChanged(sender As Object, e As EventArgs) Handles TxtUnit.EditValueChanged
        Try
            Dim cpn As Decimal
            Dim bnd As New RS_CALSAVOBond.dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable
            bnd = FendarenServices.CALSAVOBondService.GetBndSecuritysByStockCodeView(cmbStockCode.Text)

            If bCalc = True Then
                If TxtUnit.EditValue > 0 Then
                    ' bnd(0) needs the stock to return a row, so a positive unit entered with no
                    ' stock chosen throws and the error goes to the presentation policy.
                    Dim startdate As Date = bnd(0).LCD
                    Dim enddate As Date = bnd(0).NCD
                    cpn = FendarenServices.UtilityService.GetDesc("Coupon", "aaBndSecurityPdf", "qBndlink", cmbStockCode.Text, "")
                    ' Daily profit = unit * Coupon % / 365, rounded to 2 places. Example: unit
                    ' 100,000 with a stored Coupon of 5 (%) gives 13.70.
                    txtDailyProfit.Text = Math.Round((CDec(TxtUnit.Text) * cpn / 100) / 365, 2, MidpointRounding.AwayFromZero)

                Else
                    txtDailyProfit.Text = 0
                End If

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Gains, captioned Default Loss, is editable only while the box is checked. Unchecking writes
    ''' 0, which recalculates net proceed when bCalc is True.
    ''' </summary>
    Private Sub ChkDefaultPayment_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDefaultPayment.CheckedChanged
        If ChkDefaultPayment.Checked Then
            txtGains.Enabled = True
        Else
            txtGains.Text = 0.0
            txtGains.Enabled = False
        End If
    End Sub

    Private Sub cmbMasterID_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles cmbMasterID.CustomDisplayText

    End Sub

    ''' <summary>
    ''' For a negative unit, income = days from the position's LCD to the value date times the
    ''' stored MaturityProfit. Example: LCD 31 days before the value date and MaturityProfit 13.70
    ''' give 424.70. For a zero or positive unit, or while bCalc is False, income is left unchanged.
    ''' </summary>
    Private Sub BtnCalcIncomeProfit_Click(sender As Object, e As EventArgs) Handles BtnCalcIncomeProfit.Click
        Try
            Dim dpsqlBenDd As New RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim df As Date
            ' The sentinel when the accounting work day equals the business date, otherwise the
            ' work day itself.
            Dim df1 As Date = IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtBizDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY"))
            Dim IsToday As Integer
            ' The string literal is converted to a Date for the comparison, so it matches the
            ' sentinel. IsToday goes to the service as 1 for the sentinel and 0 otherwise.
            If df1 = "1-1-3000" Then
                IsToday = 1
            Else
                IsToday = 0
            End If
            ' Fetched before the bCalc and unit checks. Its first row supplies LCD below, so an
            ' empty result throws at dpsqlBenDd(0).
            dpsqlBenDd = FendarenServices.RadarPortFolioService.GetDataByHistoryDateNMasterID(df1, cmbMasterID.EditValue, IsToday)
            Dim AI As Double
            If bCalc = True Then
                If Not TxtUnit.EditValue >= 0 Then
                    'coupon is between the accrue period
                    AI = FendarenServices.UtilityService.GetDesc("MaturityProfit", "LorvoVexPositionMstHst", "qMasterID", cmbMasterID.EditValue, " And HistoryDate = '" & IIf(FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY") = dtBizDate, CDate("01-JAN-3000"), FendarenServices.UtilityService.GetWorkDay(dtpAccDate.DateTime, 0, "MY")) & "'")
                    df = dpsqlBenDd(0).LCD
                    ' DateDiff counts calendar days and is negative when the value date is before
                    ' LCD, which makes the income negative.
                    Dim days As Decimal = DateDiff(DateInterval.Day, df, dtpValueDate.DateTime)
                    txtIncome.Text = Math.Round((days * AI), 2, MidpointRounding.AwayFromZero)
                End If
            End If


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
