' Code-behind for a manual journal entry screen. It localizes every caption, tooltip and ledger
' type option, and fills the fund, currency, GL account and asset account lookups from services
' only when they are opened or typed into. Choosing a fund sets its currency, and choosing an
' account code sets and locks the asset account type. The GL account list is built from the chosen
' fund and currency, so fund details must validate first. Holiday lists filled by GetHoliday are
' shared with the calendar draw handler, which colours those days on the accounting date picker.
Imports PelnoVik
Imports PelnoVik.RS_UtilityService.dsCALSAVOGeneral
Imports PelnoVik.FendarenServices
Imports PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting
Imports System.ComponentModel
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPManualJournalEntryScr
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Business date read once when the control is created; GetHoliday uses its year while no
    ''' accounting date is chosen.
    ''' </summary>
    Private dtBoBizDate As Date = PelnoVik.FendarenServices.UtilityService.GetBoBizDate(0, 0)
    Dim dtMJTrn As New DataTable("MJTrn")
    Dim sGLCode As String = ""

    ''' <summary>
    ''' Public holiday dates with their time part removed, kept index for index with
    ''' arrHolidayNames; both are rebuilt on every GetHoliday call.
    ''' </summary>
    Dim arrHolidays As New ArrayList
    Dim arrHolidayNames As New ArrayList
    ''' <summary>
    ''' Common holidays stored as "ddMM" strings, kept index for index with arrComHolidayNames.
    ''' </summary>
    Dim arrComHolidays As New ArrayList
    Dim arrComHolidayNames As New ArrayList
    ''' <summary>
    ''' Field initializers run before the constructor body, so the company's country and state are
    ''' already set when New calls GetHoliday.
    ''' </summary>
    Dim sCoCountryID As String = FendarenServices.UtilityService.GetDesc("qCountryID", "aaDORDAVIOCompanyCalsavo", "qCompanyID", g_CurrentCompanyID, "")
    Dim sStateID As String = FendarenServices.UtilityService.GetDesc("qStateID", "aaDORDAVIOCompanyCalsavo", "qCompanyID", g_CurrentCompanyID, "")

    Private Sub ApplyUIText()
        Me.lblFundCode.Text = MYLanguage.Lbl_FundCode
        Me.lblCurrency.Text = MYLanguage.Lbl_Currency
        Me.lblAccDate.Text = MYLanguage.Lbl_AccountingDate
        Me.lblAccCode.Text = MYLanguage.Lbl_AccountCode
        Me.lblLedgerDesc.Text = MYLanguage.Lbl_Description
        Me.lblLedgerType.Text = MYLanguage.Lbl_AccountType
        Me.lblAmount.Text = MYLanguage.Lbl_Amount
        Me.lblTotalDebit.Text = MYLanguage.Lbl_TotalDebit
        Me.lblTotalCredit.Text = MYLanguage.Lbl_TotalCredit
        Me.lblOutOfBalance.Text = MYLanguage.Lbl_OutOfBalance
        Me.lblAssetAccCode.Text = MYLanguage.Lbl_AssetAccType
        Me.lblReferenceID.Text = Mylanguage.Lbl_JournalID

        Me.gvColFundCode.Caption = MYLanguage.Col_FundCode
        Me.gvColGLCode.Caption = MYLanguage.Col_GLCode
        Me.gvColAccount.Caption = MYLanguage.Col_Account
        Me.gvColDebit.Caption = MYLanguage.Col_Debit
        Me.gvColCredit.Caption = MYLanguage.Col_Credit
        Me.gvColDescription.Caption = MYLanguage.Col_Description
        Me.gvColAssetAccCode.Caption = MYLanguage.Col_AssetAccType

        Me.lblErrorFundList.Text = MYLanguage.Str_FundList
        Me.btnSingleEntry.Text = MYLanguage.Btn_SingleEntry
        Me.btnBatchUpload.Text = MYLanguage.Btn_BatchUpload
        Me.btnAddLedger.Text = MYLanguage.Btn_AddLedger
        Me.btnReset.Text = MYLanguage.Btn_Reset
        Me.btnMJournalSave.Text = MYLanguage.Btn_Save
        Me.grpJournalMode.Text = MYLanguage.Hdr_EntryMode
        Me.grpFund.Text = MYLanguage.Hdr_FundDetails
        Me.grpLedger.Text = MYLanguage.Hdr_Ledger
        Me.grpLedgerEntrys.Text = MYLanguage.Hdr_LedgerEntry
        Me.grpChecking.Text = MYLanguage.Hdr_BalChecking
        ' Items are appended, so Debit always sits at index 0 and Credit at index 1 after one
        ' call; a second call would add them again.
        Me.CmbLedgerType.Properties.Items.Add(MYLanguage.Col_Debit) 'Debit 
        Me.CmbLedgerType.Properties.Items.Add(MYLanguage.Col_Credit) 'Credit
        Me.btnSavePrint.Text = MYLanguage.Btn_SavePrint  'Save & Print
        Me.btnPrint.Text = MYLanguage.Btn_Print   'Print
        Me.grpOptional.Text = MYLanguage.Hdr_Optional

        Me.chkPymtJournal.Text = MYLanguage.Stt_PaymentJournal 

        'SuperToolTip
        Me.CmbFundCode.SuperTip = GetSuperTips(MYLanguage.Stt_FundCode, MYLanguage.Stc_MJFundCode)
        Me.CmbCurrency.SuperTip = GetSuperTips(MYLanguage.Stt_Currency, MYLanguage.Stc_MJCurrency)
        Me.dtpAccDate.SuperTip = GetSuperTips(MYLanguage.Stt_AccountDate, MyLanguage.Stc_AccountDate)
        Me.CmbAccountCode.SuperTip = GetSuperTips(MYLanguage.Stt_AccountCode, MYLanguage.Stc_AccountCode)
        Me.mmDescription.SuperTip = GetSuperTips(MYLanguage.Stt_Description, MYLanguage.Stc_MJDescription)
        Me.CmbLedgerType.SuperTip = GetSuperTips(MYLanguage.Stt_AccountType, MYLanguage.Stc_AccountType)
        Me.calAmount.SuperTip = GetSuperTips(MYLanguage.Stt_Amount, MYLanguage.Stc_MJAmount)
        Me.btnAddLedger.SuperTip = GetSuperTips(MYLanguage.Stt_Add, MYLanguage.Stc_MJAddLedger)
        Me.calTotalDebit.SuperTip = GetSuperTips(MYLanguage.Stt_TotalDebit, MYLanguage.Stc_TotalDebit)
        Me.calTotalCredit.SuperTip = GetSuperTips(MYLanguage.Stt_TotalCredit, MYLanguage.Stc_TotalCredit)
        Me.calOutOfBalance.SuperTip = GetSuperTips(MYLanguage.Stt_OutOfBalance, MYLanguage.Stc_OutOfBalance)
        Me.btnMJournalSave.SuperTip = GetSuperTips(MYLanguage.Stt_MJSave, MYLanguage.Stc_MJSave)
        Me.btnReset.SuperTip = GetSuperTips(MyLanguage.Stt_Reset, MYLanguage.Stc_Reset)
        ' The grid's row button edit needs at least two buttons: index 0 is edit and index 1 is
        ' delete.
        Me.RepositoryItemButtonEdit1.Buttons.Item(1).SuperTip = GetSuperTips(MYLanguage.Stt_Delete, MYLanguage.Stc_DeleteLedger)
        Me.RepositoryItemButtonEdit1.Buttons.Item(0).SuperTip = GetSuperTips(MYLanguage.Stt_Edit, MYLanguage.Stc_EditLedger)
        Me.btnSavePrint.SuperTip = GetSuperTips(MYLanguage.Btn_SavePrint, MYLanguage.Stc_SaveAndPrintMJ)
        Me.btnPrint.SuperTip = GetSuperTips(MYLanguage.Stt_Print, MYLanguage.Stc_Print)
        Me.cmbAssetAccCode.SuperTip = GetSuperTips(MYLanguage.Stt_AssetAccType, MYLanguage.Stc_AssetAccType)
        Me.txtReferenceID.SuperTip = GetSuperTips(MYLanguage.Stt_JournalIDRefNo, MYLanguage.Stc_JournalIDRefNo)
        Me.chkPymtJournal.SuperTip = GetSuperTips(MYLanguage.Stt_PaymentJournal, MYLanguage.Stc_PostAsPaymentJournal)
    End Sub
    ''' <summary>
    ''' InitializeComponent must come first because ApplyUIText and GetHoliday read controls it
    ''' creates, such as dtpAccDate.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ApplyUIText()
        GetHoliday()
        ' Add any initialization after the InitializeComponent() call.

        AddHandler Me.CmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler Me.CmbCurrency.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler Me.CmbAccountCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler Me.cmbAssetAccCode.ButtonPressed, AddressOf CmbControl_ButtonPressed

        AddHandler Me.CmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler Me.CmbCurrency.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler Me.CmbAccountCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler Me.cmbAssetAccCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        ' Spinning is cancelled on these editors so the mouse wheel or arrow keys cannot silently
        ' change a chosen value.
        AddHandler Me.CmbFundCode.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.CmbCurrency.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.dtpAccDate.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.CmbAccountCode.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.CmbLedgerType.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.calAmount.Spin, AddressOf Me.CmbControl_Spin
        AddHandler Me.cmbAssetAccCode.Spin, AddressOf Me.CmbControl_Spin

        AddHandler Me.dtpAccDate.DrawItem, AddressOf dtp_ShowHoliday
        AddHandler Me.dtpAccDate.Popup, AddressOf dtp_Popup
    End Sub

#Region "CMBControl"

    ''' <summary>
    ''' Loads one lookup's list, chosen by the upper-cased control name, so a renamed control falls
    ''' through the Select and loads nothing. With no v_sKey the full list is loaded; with a key the
    ''' list is narrowed to it.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Dim dt As pBoAAAGLChartCalsavoSelectForMJDataTable
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    Dim dt_Fund As New GeneralLookUpDataTable
                    ' Only funds with Inactive = 0 and ShadowFlag 0 or 1 are offered; v_sKey
                    ' narrows the result when typed text is given.
                    dt_Fund = FendarenServices.UtilityService.GetLookUpData("qFundCode|FundName", "aaDORDAVIOFundCalsavo", v_sKey, "Inactive =0 And ShadowFlag IN (0,1)", Nothing, Nothing)
                    ModClientUtility.SetCMB(Me.CmbFundCode, dt_Fund, "qFundCode|FundName", MYLanguage.Col_FundCode & "|" & MYLanguage.Col_FundName, "100|250", 0, 0)
                Case "CMBCURRENCY"
                    ModClientUtility.QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBACCOUNTCODE"
                    ' The chart depends on the fund and currency EditValues, which are turned into
                    ' strings, so both must be set; the dvpFundDetail check guards that.
                    If dvpFundDetail.Validate Then
                        If v_sKey <> Nothing Then
                            dt = FendarenServices.CALSAVOAccoutingService.GetGLChartForMJ_Search(Me.CmbFundCode.EditValue.ToString, Me.CmbCurrency.EditValue.ToString, v_sKey)
                            ModClientUtility.SetCMB(Me.CmbAccountCode, dt, "qGLCode|Description", MYLanguage.Col_GLCode & "|" & MYLanguage.Col_Description, "100|250", 0, 0)
                        Else
                            dt = FendarenServices.CALSAVOAccoutingService.GetGLChartForMJ(Me.CmbFundCode.EditValue.ToString, Me.CmbCurrency.EditValue.ToString)
                            ModClientUtility.SetCMB(Me.CmbAccountCode, dt, "qGLCode|Description", MYLanguage.Col_GLCode & "|" & MYLanguage.Col_Description, "100|250", 0, 0)
                        End If
                    Else
                        ' When fund details do not validate, no chart is fetched and the lookup is
                        ' set with dt still unassigned.
                        ModClientUtility.SetCMB(Me.CmbAccountCode, dt, "qGLCode|Description", MYLanguage.Col_GLCode & "|" & MYLanguage.Col_Description, "100|250", 0, 0)
                    End If
                Case "CMBASSETACCCODE"
                    ModClientUtility.QuickCMBLoad("ASSETACCCODESDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select
        Catch ex As Exception
            ' HandleException returning True means the policy wants the exception rethrown;
            ' otherwise it has been dealt with and the control carries on.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' sender is used late bound, so the same handler serves each lookup editor.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Combo Then
                ' The dropdown loads the full, unfiltered list each time it is opened, then shows
                ' it.
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Delete Then
                ' The delete button empties the value, which also fires the EditValueChanged
                ' handlers below.
                sender.EditValue = ""
            ElseIf e.Button.Kind = ButtonPredefines.Ellipsis Then
                Select Case UCase(sender.Name)
                    Case "CMBCURRENCY"
                        ' Only the currency lookup reacts to the ellipsis button, by opening the
                        ' new-record wizard for currencies.
                        AutoWizard.ShowNewRecord("IaaDORDAVIOCurrencyCalsavo")
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' In Visual Basic a string compared with Nothing counts as empty, so blank text skips
            ' the search.
            If sender.Text <> Nothing Then
                ' Typed text that is not in the list becomes the search key, and the narrowed list
                ' is shown at once.
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub
#End Region

#Region "Control Event"

    Private Sub CmbFundCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFundCode.EditValueChanged
        Try
            ' The fund's currency is looked up by the text shown in the fund lookup and pushed
            ' into the currency lookup; an unknown fund gives the empty default.
            Me.CmbCurrency.SetMyValue(PelnoVik.FendarenServices.UtilityService.GetDesc("FundCurrency", "aaDORDAVIOFundCalsavo", "qFundCode", Me.CmbFundCode.Text.ToString, ""))
            ' The currency is also kept in strFundCurrency for use outside this handler.
            strFundCurrency = Me.CmbCurrency.EditValue.ToString
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs on both value and text changes, so it fires while typing as well as on selection.
    ''' </summary>
    Private Sub CmbAccountCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAccountCode.EditValueChanged, CmbAccountCode.TextChanged
        Try
            ' If no account value is chosen, or the text no longer matches it, the asset account
            ' type is left as it is.
            If CStr(Me.CmbAccountCode.EditValue) <> "" AndAlso CmbAccountCode.Text = CStr(Me.CmbAccountCode.EditValue) Then
                ' Example: account "510000" starts with "5", so the asset type is set to "000" and
                ' locked; "310000" leaves it editable with whatever value it held. "999999" is
                ' locked the same way as codes starting with "5".
                If CStr(Me.CmbAccountCode.EditValue.Substring(0, 1)) = "5" Or CStr(Me.CmbAccountCode.EditValue) = "999999" Then
                    Me.cmbAssetAccCode.Enabled = True
                    ' The control is enabled around the assignment and disabled straight after, so
                    ' the user cannot change "000".
                    Me.cmbAssetAccCode.SetMyValue("000")
                    Me.cmbAssetAccCode.Enabled = False
                Else
                    Me.cmbAssetAccCode.Enabled = True
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Entering the ledger group with invalid fund details sends focus back to the fund code, so
    ''' ledger lines are never entered without a valid fund.
    ''' </summary>
    Private Sub grpLedger_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpLedger.Enter
        If Not dvpFundDetail.Validate Then
            Me.CmbFundCode.Focus()
        End If
    End Sub


#End Region

#Region "Holiday"

    ''' <summary>
    ''' Loads the company's holidays for the year of the accounting date (or of the business date
    ''' while no date is chosen): the dated public holidays of its country and state, and the
    ''' common holidays of its country, which come as "ddMM" and fall in every year.
    ''' </summary>
    Private Sub GetHoliday()
        Try
            ' Example: with no accounting date the business date's year is used; once a date in
            ' another year is chosen, that year is loaded instead.
            Dim iYear As Integer = dtBoBizDate.Year
            If TypeOf dtpAccDate.EditValue Is Date Then iYear = dtpAccDate.DateTime.Year

            ' Clearing first keeps repeated calls, one per popup, from piling up duplicates.
            arrHolidays.Clear()
            arrHolidayNames.Clear()
            arrComHolidays.Clear()
            arrComHolidayNames.Clear()

            Dim dtPubHoliday As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable = FendarenServices.CALSAVOCommonService.GetHoliday(sCoCountryID, sStateID, iYear)
            For iRow As Integer = 0 To dtPubHoliday.Rows.Count - 1
                ' .Date drops the time so the Contains check in dtp_ShowHoliday matches by day
                ' alone.
                arrHolidays.Add(dtPubHoliday(iRow).HolidayDate.Date)
                arrHolidayNames.Add(dtPubHoliday(iRow).HolidayDesc)
            Next

            Dim dtComHoliday As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable = FendarenServices.CALSAVOCommonService.GetCommonHoliday(sCoCountryID)
            For iRow As Integer = 0 To dtComHoliday.Rows.Count - 1
                ' Common holidays have no year, so they are fetched by country alone.
                arrComHolidays.Add(dtComHoliday(iRow).ComHolidayDate)
                arrComHolidayNames.Add(dtComHoliday(iRow).ComHolidayDesc)
            Next
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Draws the holidays in red on the calendar: public holidays by date, common holidays by day
    ''' and month.
    ''' </summary>
    Private Sub dtp_ShowHoliday(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CalendarDayDrawEventArgs)
        ' Example: 25 December in any year formats as "2512" and matches a common holiday stored
        ' as "2512". Or evaluates both lookups, and only the fore colour changes, so the day is
        ' still drawn normally.
        If arrHolidays.Contains(e.Date.Date) Or arrComHolidays.Contains(e.Date.ToString("ddMM")) Then
            e.Appearance.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The holidays are reloaded each time the calendar opens, so they follow the year of the date
    ''' shown.
    ''' </summary>
    Private Sub dtp_Popup(ByVal sender As Object, ByVal e As EventArgs)
        ' The year used is taken from the accounting date value at the moment the calendar opens.
        GetHoliday()
    End Sub

#End Region

End Class
