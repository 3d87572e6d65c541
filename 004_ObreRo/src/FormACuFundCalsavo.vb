' A dialog that adds a new fund record or edits an existing one through AssetClassPricingService.
' A caller may pass a code with SetFundCode before the form loads. If that code is non-empty, Load
' fetches the record, fills the controls and locks the code box. On Save, the same non-empty code
' selects an in-place update of row 0 of DTUFund. An empty code selects an insert, guarded by a
' duplicate lookup, followed by CreateTrnNStrategy. The currency and pool combos fill their lists
' only when the user presses the ellipsis button or types a value.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

Public Class FormACuFundCalsavo
    ''' <summary>
    ''' Holds the mode switch: an empty string or Nothing (equal to "" in VB string comparison)
    ''' means add mode, and any other value means edit mode.
    ''' </summary>
    Dim suFundCode As String
    ''' <summary>
    ''' Replaced by the table that GetUFund returns. In edit mode, row 0 is changed in place and the
    ''' whole table is sent back through UpdateuFund.
    ''' </summary>
    Dim DTUFund As New RS_AssetClassPricingService.DsProGenAc.aaAAAACFundCalsavoDataTable
    Dim sMesg As String = ""
    ''' <summary>
    ''' Both dates are read once, when the form instance is built, and are used only by
    ''' CreateTrnNStrategy.
    ''' </summary>
    Dim dtBizDate As DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
    Dim dtLastBizDate As DateTime = FendarenServices.UtilityService.GetLstBizDateByDate(dtBizDate)
    Private Sub ApplyUIText()
        lbluFundCode.Text = MYLanguage.Lbl_uFundCode
        lbluFundName.Text = MYLanguage.Lbl_uFundName
        lblMngtFeeRate.Text = MYLanguage.Lbl_ManagementFeeRate
        lblTrusteeFeeRate.Text = MYLanguage.Lbl_TrusteeFeeRate
        lblMargin.Text = MYLanguage.Lbl_Margin
        lblPoolID.Text = MYLanguage.Lbl_PoolID
        lbluFundCurrency.Text = MYLanguage.Lbl_Currency
        btnSave.Text = MYLanguage.Btn_Save
        BtnCancel.Text = MYLanguage.Btn_Cancel
        LbTitle.Text = MYLanguage.Hdr_MultiAssetClassPricing
        LbSubTitle.Text = MYLanguage.Hdr_uFundCALSAVO
        Me.Text = MYLanguage.Hdr_MultiAssetClassPricing
        gcuFundInfo.Text = MYLanguage.Hdr_uFundInfo
        chkActive.Text = MYLanguage.Str_DeclareInactive

        BtnCancel.SuperTip = GetSuperTips(MYLanguage.Stt_Cancel, MYLanguage.Stc_CancelChanges)
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_SaveuFundCalsavo)
        txtuFundCode.SuperTip = GetSuperTips(MYLanguage.Col_uFundCode, MYLanguage.Stc_uFundCode)
        txtuFundName.SuperTip = GetSuperTips(MYLanguage.Col_uFundName, MYLanguage.Stc_uFundName)
        cmbCurrency.SuperTip = GetSuperTips(MYLanguage.Stt_Currency, MYLanguage.Stc_uFundCurrency)
        CalcMgtRate.SuperTip = GetSuperTips(MYLanguage.Stt_MngFeeRate, MYLanguage.Stc_uFundMngFeeRate)
        CalcTrusteeRate.SuperTip = GetSuperTips(MYLanguage.Stt_TrusteeFeeRate, MYLanguage.Stc_uFundTrusteeFeeRate)
        CalcMargin.SuperTip = GetSuperTips(MYLanguage.Stt_Margin, MYLanguage.Stc_uFundMargin)
        cmbPoolID.SuperTip = GetSuperTips(MYLanguage.Str_PoolID, MYLanguage.Str_SelectPoolID)
        chkActive.SuperTip = GetSuperTips(MYLanguage.Str_DeclareInactive, MYLanguage.Stc_DeclareInactive)
    End Sub

    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()

        ' Both combos share one pair of handlers, and LoadCMB tells them apart by control name.
        AddHandler cmbCurrency.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbCurrency.ProcessNewValue, AddressOf comboControl_ProcessNewValue
        AddHandler cmbPoolID.ButtonPressed, AddressOf comboControl_ButtonPressed
        AddHandler cmbPoolID.ProcessNewValue, AddressOf comboControl_ProcessNewValue

        ' Starts editable so a new code can be typed; Load disables it once an existing record is
        ' shown.
        txtuFundCode.Enabled = True

    End Sub

    Private Sub comboControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' Other button kinds on the combo are ignored here.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCMB(sender)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            ' The policy's True result means the exception should be rethrown, so it leaves the
            ' handler instead of being absorbed.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub comboControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            ' The sender is late-bound, so Text and ShowPopup are resolved at run time. Empty text
            ' equals Nothing and skips the load. Typed text is passed on as the filter key.
            If sender.Text <> Nothing Then
                LoadCMB(sender, CStr(sender.text))
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub LoadCMB(v_ObjCmb As Object, Optional v_sKey As String = Nothing)
        Try
            ' Upper-casing makes the name match case-insensitive; a control with any other name
            ' loads nothing.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBCURRENCY"
                    ' The key is Nothing after an ellipsis press and the typed text after
                    ' ProcessNewValue.
                    QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBPOOLID"
                    Dim DtPoolID As New DataTable
                    ' The pool list does not use v_sKey, so both triggers fetch the same list.
                    DtPoolID = FendarenServices.AssetClassPricingService.GetPoolID("%%")
                    ' The pipe-separated strings line up by position: column qPoolID gets the
                    ' PoolID header and width 100, and PoolIDName gets its header and width 250.
                    SetCMB(v_ObjCmb, DtPoolID, "qPoolID|PoolIDName", MYLanguage.Str_PoolID + "|" + MYLanguage.Str_PoolIDName, "100|250", 0, 0)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Must be called before the form loads, because the Load handler reads suFundCode only once.
    ''' </summary>
    Public Sub SetFundCode(v_strFundCode As String)
        Try
            suFundCode = v_strFundCode
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormACuFundCalsavo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the lookup finds no row, the controls stay blank and the code box stays enabled.
            If suFundCode <> "" Then
                DTUFund = FendarenServices.AssetClassPricingService.GetUFund(suFundCode)
                If DTUFund.Rows.Count > 0 Then
                    txtuFundCode.Text = DTUFund(0).uFundCode
                    txtuFundName.Text = DTUFund(0).uFundName
                    cmbCurrency.SetMyValue(DTUFund(0).uFundCurrency)
                    CalcMgtRate.EditValue = DTUFund(0).MgtFeeRate
                    CalcTrusteeRate.EditValue = DTUFund(0).TrusteeFeeRate
                    CalcMargin.EditValue = DTUFund(0).uFundMargin
                    cmbPoolID.SetMyValue(DTUFund(0).qPoolID)
                    ' Active is stored as a number: 0 clears the box and any other value checks
                    ' it. Save writes -1 for checked, which is VB's integer form of True.
                    If DTUFund(0).Active = 0 Then
                        chkActive.EditValue = False
                    Else
                        chkActive.EditValue = True
                    End If
                    txtuFundCode.Enabled = False
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' If validation fails, the form stays open and nothing is sent.
            If Me.DvpUFund.Validate Then
                If MessageBox.Show(MYLanguage.Str_ConfirmSaveuFund, MYLanguage.Hdr_Save, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Add mode: look the typed code up first, so that an existing record is
                    ' reported instead of inserted twice.
                    If suFundCode = "" Then
                        DTUFund = FendarenServices.AssetClassPricingService.GetUFund(txtuFundCode.Text)
                        If DTUFund.Rows.Count > 0 Then
                            MessageBox.Show(MYLanguage.Str_UFundExist, MYLanguage.Str_RecordFound, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            Dim nR As RS_AssetClassPricingService.DsProGenAc.aaAAAACFundCalsavoRow
                            ' The new row comes from the empty table the lookup just returned, so
                            ' it carries that table's schema before being added and sent.
                            nR = DTUFund.NewaaAAAACFundCalsavoRow
                            nR.uFundCode = txtuFundCode.Text
                            nR.uFundName = txtuFundName.Text
                            nR.uFundCurrency = cmbCurrency.EditValue
                            nR.MgtFeeRate = CalcMgtRate.EditValue
                            nR.TrusteeFeeRate = CalcTrusteeRate.EditValue
                            nR.uFundMargin = CalcMargin.EditValue
                            nR.qPoolID = cmbPoolID.EditValue
                            If chkActive.EditValue = False Then
                                nR.Active = 0
                            Else
                                nR.Active = -1
                            End If

                            ' Both insert and update stamp the current system time and user ID on
                            ' the row.
                            nR.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            nR.KeyInBy = SecurityManager.CurrentUser.U_ID
                            DTUFund.Rows.Add(nR)
                            FendarenServices.AssetClassPricingService.UpdateuFund(DTUFund)

                            MessageBox.Show(MYLanguage.Str_NewUFundAdded, MYLanguage.Str_Added, MessageBoxButtons.OK, MessageBoxIcon.Information)

                            ' Switches the form to the saved code, so later work treats the record
                            ' as existing.
                            suFundCode = txtuFundCode.Text
                            ' Runs only after a successful insert, never after an update.
                            CreateTrnNStrategy()
                            Me.Close()
                        End If
                    Else
                        ' Edit mode overwrites the row loaded in Load. The code box is disabled
                        ' there, so uFundCode is normally rewritten with its own value.
                        DTUFund(0).uFundCode = txtuFundCode.Text
                        DTUFund(0).uFundName = txtuFundName.Text
                        DTUFund(0).uFundCurrency = cmbCurrency.EditValue
                        DTUFund(0).MgtFeeRate = CalcMgtRate.EditValue
                        DTUFund(0).TrusteeFeeRate = CalcTrusteeRate.EditValue
                        DTUFund(0).uFundMargin = CalcMargin.EditValue
                        DTUFund(0).qPoolID = cmbPoolID.EditValue
                        If chkActive.EditValue = False Then
                            DTUFund(0).Active = 0
                        Else
                            DTUFund(0).Active = -1
                        End If
                        DTUFund(0).KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                        DTUFund(0).KeyInBy = SecurityManager.CurrentUser.U_ID

                        FendarenServices.AssetClassPricingService.UpdateuFund(DTUFund)

                        MessageBox.Show(MYLanguage.Str_UFundChangesSaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub CreateTrnNStrategy()
        ' The typed code, the previous business date and the current one are passed on. A False
        ' result shows nothing. With no Try here, an exception reaches btnSave_Click's handler
        ' after the fund row was already sent, and the form stays open.
        Dim bCreateTrn As Boolean = FendarenServices.AssetClassPricingService.CreateTrnNStrategy(txtuFundCode.Text, dtLastBizDate, dtBizDate)
        If bCreateTrn = True Then
            MessageBox.Show(MYLanguage.Str_CreateUFundTrn & " " & dtBizDate, MYLanguage.Str_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
End Class
