' Drives the currency forward deal entry form: it resets the form, checks limits, validates input
' and sends a new or amended deal to the processing service. Init and ClearDataField return the
' controls to a business-date baseline and clear validation marks through RemoveControlError.
' SaveForwardDeal and UpdateFWDDeal read the same fields and build the stock code and signed
' nominal from the open/close choice. Each then calls CheckSecCodeExist to make sure the forward
' security exists, and calls RecreateFWDEvent only if ValidateFWDEntry passes. ValidateFWDEntry
' reads the veto result that VetoChecking writes into txtVeto, and bWSFlag decides which
' validation providers apply.
Imports System.ComponentModel

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Imports FendarenCommonLib
Imports FendarenControls
Imports ZallaNia.Multilingual
Imports PelnoVik

Partial Public Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "    Control Function"
    ''' <summary>
    ''' Puts the form into new-deal state: all inputs are emptied or zeroed, dates are set to the
    ''' business date, and the price and rate panels are laid out according to bWSFlag. The
    ''' open/close choice is reset to Open, so a fresh entry always starts as an open deal.
    ''' </summary>
    Public Sub Init()
        Try
            ' bNew and bLoad are shared with other handlers of this control; this pair marks the
            ' form as a new entry rather than a loaded deal.
            bNew = True
            bLoad = False

            cmbFundCode.EditValue = ""
            cmbFundCode.Text = ""

            dtpTradeDate.DateTime = dtBoBizDate
            dtpAccDate.DateTime = dtBoBizDate
            ' Accounting and reversal dates cannot be picked earlier than dtRollCheckDate,
            ' although the trade, spot and maturity dates have no such floor here.
            dtpAccDate.Properties.MinValue = dtRollCheckDate
            dtpRevAccDate.Properties.MinValue = dtRollCheckDate
            dtpRevDate.Properties.MinValue = dtRollCheckDate

            dtpSpotDate.DateTime = dtBoBizDate
            dtpMaturityDate.DateTime = dtBoBizDate

            cmbFI.EditValue = ""
            cmbFI.Text = ""

            cmbTrnType.Enabled = False

            cmbCurrPair.EditValue = ""
            cmbCurrPair.Text = ""
            cmbHedgeCurr.EditValue = ""
            cmbHedgeCurr.Text = ""
            cmbSettledCurr.EditValue = ""
            cmbSettledCurr.Text = ""

            CalcFaceValue.Value = 0
            CalcListWSPrice.Value = 0
            CalcListRefPrice.Value = 0
            CalcOriRefPrice.Value = 0
            CalcExRateBnk.Value = 0
            CalcExRateClient.Value = 0
            CalcSettleBnkAmt.Value = 0
            CalcSettledAmt.Value = 0
            calcRefSettleAmt.Value = 0
            calcCloseRefSettleAmt.Value = 0

            chkAutoSettle.Checked = False
            chkOvrRefPrice.Checked = False
            gcReferencePrice.Visible = False

            CalcFwdPtClient.Value = 0
            CalcFwdPointBnk.Value = 0
            pcWSProfit.Visible = False

            picError.Visible = False
            CalcWSProfit.Value = 0

            rtbRemarks.Text = ""

            txtGroupID.Text = ""
            txtMasterID.Text = ""
            txtParcelID.Text = ""
            txtMasterBuyID.Text = ""
            txtClientRegion.Text = ""
            txtClientType.Text = ""

            ' "DCF" is the fixed first segment of the stock code that the save, update and veto
            ' routines build from txtCurr and the three parts that follow it.
            txtCurr.EditValue = "DCF"
            txtCurr1.EditValue = ""
            txtCurr2.EditValue = ""
            txtCshCP.EditValue = ""
            txtRefSettCur.EditValue = ""
            txtCloseRefSettCur.EditValue = ""

            txtHedgeCur.EditValue = ""
            txtSettleCur.EditValue = ""

            txtHedgeTagKey.Text = ""
            txtRefNo.Text = ""
            txtOpenRefNo.Text = ""

            txtValCode.Text = ""
            chkValCode.Checked = False

            txtVeto.Text = ""
            txtVetoErr.Text = ""

            gcRevDetails.Visible = False
            dtpRevAccDate.DateTime = dtBoBizDate
            dtpRevDate.DateTime = dtBoBizDate

            ' In WS mode both the WS price and the reference price are editable. The exchange rate
            ' panels are locked, and the WS profit panel is shown but cannot be edited.
            If bWSFlag Then
                pcListWSPrice.Visible = True
                CalcListWSPrice.Properties.ReadOnly = False
                CalcListWSPrice.BackColor = Color.LightGoldenrodYellow

                pcListRefPrice.Visible = True
                CalcListRefPrice.Properties.ReadOnly = False
                CalcListRefPrice.BackColor = Color.LightGoldenrodYellow

                pcExRateBnk.Enabled = False
                pcExRateClient.Enabled = False
                pcWSProfit.Visible = True
                pcWSProfit.Enabled = False
            Else
                ' Outside WS mode the WS price panel and the bank rate panel are hidden, so only
                ' the reference price and the disabled client rate panel remain.
                pcListWSPrice.Visible = False
                CalcListWSPrice.Properties.ReadOnly = False
                CalcListWSPrice.BackColor = Color.LightGoldenrodYellow

                pcListRefPrice.Visible = True
                CalcListRefPrice.Properties.ReadOnly = False
                CalcListRefPrice.BackColor = Color.LightGoldenrodYellow

                pcExRateBnk.Visible = False
                pcExRateClient.Enabled = False
            End If
            cmbFI.Enabled = True
            cmbCurrPair.Enabled = True
            cmbHedgeCurr.Enabled = True
            txtHedgeTagKey.Enabled = True
            txtValCode.Enabled = True
            txtRefNo.Enabled = True
            chkValCode.Enabled = True
            chkAutoSettle.Enabled = False
            chkOvrRefPrice.Enabled = False
            ' Reverse and holding listing make no sense for an unsaved deal, so they stay off
            ' until a deal is loaded elsewhere.
            btnSave.Text = StrModeSave
            btnReverse.Enabled = False
            btnListHolding.Enabled = False
            gcRevDetails.Visible = False
            rgOpenClose.SelectedIndex = 0
            rgOpenClose.Enabled = True
            cmbTrnType.SelectedIndex = 0
            cmbTrnType.Enabled = False

            ' Clears error icons left by an earlier validation so that a reset form shows no stale
            ' errors.
            RemoveControlError()
            ' dtPurchaseDate is reset to a fixed default here and passed unchanged to
            ' RecreateFWDEvent on save unless other code sets it.
            dtPurchaseDate = "01-JAN-3000"
            txtOpenRefNo.Visible = False
            lblOpenRefNo.Visible = False

            cmbFundCode.Focus()
        Catch ex As Exception
            ' The Enterprise Library policy decides whether the exception is swallowed after
            ' handling; it is rethrown only when the policy asks for it.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the derived security by stock code and creates it on the fly if it is missing. The
    ''' description is built from the two currencies and the bank counterparty, and iCalMethod is
    ''' passed through from the caller.
    ''' </summary>
    Private Sub CheckSecCodeExist(ByVal sStockCode As String,
                                  ByVal sSettledCurr As String,
                                  ByVal iCalMethod As Integer)
        Dim iUnderlyingYN As Integer = 0
        Dim bAutoCreateSec As Boolean

        bAutoCreateSec = False
        ' Nothing is created when a record with this qDerLink already exists, so repeated saves of
        ' the same currency pair and bank reuse one security.
        If FendarenServices.UtilityService.CheckRecExist("qDerLink", sStockCode, "aaDerSecurityPdf", "") = False Then
            ' bCycle2nd switches the underlying flag passed to AutoCreateSecurity from 0 to 1.
            If bCycle2nd Then
                iUnderlyingYN = 1
            End If
            bAutoCreateSec = FendarenServices.UtilityService.AutoCreateSecurity(sStockCode, sStockCode, "Currency Forward " & txtCurr1.Text & txtCurr2.Text & " With Bank " & txtCshCP.Text, "FWD", "DEV", cmbFI.Text, sSettledCurr, "310", "DEV", "DCF", iUnderlyingYN, True, sSettledCurr, cmbHedgeCurr.Text, iCalMethod, cmbCurrPair.Text)
            ' A failed creation only shows an error box; callers do not see the result and go on
            ' to validate and save.
            If bAutoCreateSec = False Then
                MessageBox.Show(strFailCreateStockSecurity, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the fund's client region and client type from the report attribute table and returns
    ''' them through the ByRef arguments.
    ''' </summary>
    Private Sub SetClientInfo(v_sFundCode As String, ByRef r_sClientRegion As String, ByRef r_sClientType As String)

        r_sClientRegion = FendarenServices.UtilityService.GetDesc("Value", "aaDORDAVIORptAttributeCalsavo", "qFundCode", v_sFundCode,
                                                               " AND qRptAttGrp = 'FUND' AND Attribute = 'ClientRegion'")
        r_sClientType = FendarenServices.UtilityService.GetDesc("Value", "aaDORDAVIORptAttributeCalsavo", "qFundCode", v_sFundCode, " AND qRptAttGrp = 'FUND' AND Attribute = 'ClientType'")

        ' A lookup result of "0" is turned into an empty string, so callers only ever see a real
        ' value or a blank.
        If r_sClientRegion = "0" Then
            r_sClientRegion = ""
        End If

        If r_sClientType = "0" Then
            r_sClientType = ""
        End If

    End Sub

    ''' <summary>
    ''' Creates a new forward event from the form and returns True only after RecreateFWDEvent has
    ''' been called. It returns False when validation fails, and also when an exception is handled
    ''' and not rethrown.
    ''' </summary>
    Public Function SaveForwardDeal() As Boolean
        Try
            Dim sOpenClose As String 'eg. WO
            Dim sFundCode As String 'eg. $$
            Dim sStockCode As String
            Dim sFIDCode As String
            Dim dExRateClient As Decimal

            Dim dDealNominal As Double 'eg. 1.00
            Dim dSettledAmt As Double
            Dim dSettledBnkAmt As Double

            Dim dWSProfit As Double

            Dim sSettledCurr As String 'eg. MYR
            Dim dtTrade As Date
            Dim dtSpot As Date
            Dim dtMaturity As Date

            Dim dtAcc As Date
            Dim dtContr As Date

            Dim decReferenceRate As Decimal
            Dim decWSRate As Decimal

            Dim sStockHedgeCurr As String
            Dim iCalMethod As Integer

            Dim sErrMsg As String = ""
            '---------------------------------------------
            Dim sGroupID As String = ""
            Dim sMasterID As String = ""
            Dim sParcelID As String = ""
            Dim sMasterBuyID As String = ""

            Dim decOrgRefRate As Decimal = 0

            ' The result starts as True so that the success path can jump to Pass and keep it.
            ' Every other path falls through to the False assignment below.
            SaveForwardDeal = True

            ' Open deals (index 0) send zero settled amounts and a positive nominal. Closes send
            ' the entered settled amounts and a negated nominal.
            If rgOpenClose.SelectedIndex = 0 Then 'Open
                sOpenClose = "WO"
                dSettledAmt = 0
                dSettledBnkAmt = 0
                dDealNominal = CalcFaceValue.Value
            Else
                sOpenClose = "WC"
                dSettledAmt = CalcSettledAmt.Value
                dSettledBnkAmt = CalcSettleBnkAmt.Value
                ' Example: a face value of 1,000,000 on a close is sent as -1,000,000.
                dDealNominal = CalcFaceValue.Value * -1
            End If

            sGroupID = txtGroupID.Text
            sMasterID = txtMasterID.Text
            sParcelID = txtParcelID.Text
            sMasterBuyID = txtMasterBuyID.Text

            sFundCode = Trim(cmbFundCode.Text)
            ' The stock code joins four parts with "*", for example "DCF*USD*MYR*" followed by the
            ' bank counterparty code. The veto check builds the same code, so both must stay in
            ' step.
            sStockCode = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue
            sFIDCode = Trim(cmbFI.Text)
            sSettledCurr = cmbSettledCurr.Text

            dtTrade = dtpTradeDate.DateTime
            dtSpot = dtpSpotDate.DateTime
            dtMaturity = dtpMaturityDate.DateTime
            dtAcc = dtpAccDate.DateTime
            dtContr = dtpFixDate.DateTime

            ' In WS mode the bank rate is sent as the client exchange rate and the WS profit is
            ' taken from the form. Otherwise the WS rate copies the reference rate and the profit
            ' is zero.
            If bWSFlag Then
                decReferenceRate = CalcListRefPrice.Value
                decWSRate = CalcListWSPrice.Value
                dExRateClient = CalcExRateBnk.Value
                dWSProfit = CalcWSProfit.Value
            Else
                decReferenceRate = CalcListRefPrice.Value
                decWSRate = decReferenceRate
                dExRateClient = CalcExRateClient.Value
                dWSProfit = 0.0
                ' Without WS, the bank settled amount mirrors the client settled amount: zero for
                ' opens, CalcSettledAmt for closes.
                dSettledBnkAmt = dSettledAmt
            End If

            ' On a close, the original reference price becomes both the reference rate and the WS
            ' rate, and the entered reference price moves to decOrgRefRate. Example: list 4.20 and
            ' original 4.10 send 4.10 and 4.10, with 4.20 as the original-rate argument. Opens
            ' send 0.
            If sOpenClose = "WC" Then
                decOrgRefRate = decReferenceRate
                decReferenceRate = CalcOriRefPrice.Value
                decWSRate = decReferenceRate
            End If

            'Verify Security code is exist
            If (Not txtCurr1.Text = "" And Not txtCurr2.Text = "" And Not txtCshCP.Text = "") Then
                ' iCalMethod is 1 when the hedge currency equals the part of the currency pair at
                ' index 1 after splitting on "/", and -1 otherwise. The value is passed on to
                ' security creation.
                sStockHedgeCurr = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString
                If cmbHedgeCurr.Text = sStockHedgeCurr Then
                    iCalMethod = 1
                Else
                    iCalMethod = -1
                End If
                CheckSecCodeExist(sStockCode, cmbSettledCurr.EditValue, iCalMethod)

                FendarenServices.UtilityService.GetStockCurrency(sStockCode)
            End If

            If sFundCode <> "" Then
                FendarenServices.UtilityService.GetFundCurrency(sFundCode)
            End If

            ' Validation runs after the security check, so a security may already have been
            ' created even when the save is then rejected.
            If (ValidateFWDEntry(sErrMsg) = False) Then
                MessageBox.Show(IIf(sErrMsg = "", strMsgDataValidationFail, sErrMsg), strMsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' For opens, txtRefNo fills both reference slots. For closes, txtOpenRefNo fills
                ' the first slot and txtRefNo the last. The argument after chkAutoSettle is False
                ' here and True in UpdateFWDDeal.
                FendarenServices.ProcessingService.RecreateFWDEvent(sGroupID, sMasterID, sOpenClose, sFundCode,
                                                                 dtTrade, dtSpot, dtMaturity, dtAcc, dtContr,
                                                                 dDealNominal,
                                                                 dSettledAmt, sFIDCode, dExRateClient,
                                                                 CalcFwdPtClient.Value, CalcFwdPointBnk.Value, CDbl(decWSRate),
                                                                 CDbl(decReferenceRate), dSettledBnkAmt,
                                                                 dWSProfit, sSettledCurr, sStockCode, "", Trim(rtbRemarks.Text), Date.Now.ToString, SecurityManager.CurrentUser.U_ID, sParcelID, True, chkAutoSettle.EditValue, False, txtHedgeTagKey.Text, sMasterBuyID, txtValCode.Text,
                                                                 IIf(sOpenClose = "WO", txtRefNo.Text, txtOpenRefNo.Text), dtPurchaseDate, txtRefNo.Text, CDbl(decOrgRefRate))


                DevExpress.XtraEditors.XtraMessageBox.Show("Create Currency Forward Event Done.",
                                                               MYLanguage.Str_Done, MessageBoxButtons.OK,
                                                               MessageBoxIcon.Information)
                ' Jumping to Pass skips the False assignment, so the function returns True only on
                ' this path.
                If SaveForwardDeal Then GoTo Pass
            End If
            SaveForwardDeal = False

        Catch ex As Exception
            ' A handled exception always leaves the result False, even when the policy swallows
            ' it.
            SaveForwardDeal = False
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
Pass:
    End Function

    ''' <summary>
    ''' Returns False with a message in r_sErrMsg when the veto has failed; otherwise it runs the
    ''' DevExpress validation providers that fit the mode and the open/close choice.
    ''' </summary>
    Private Function ValidateFWDEntry(ByRef r_sErrMsg As String) As Boolean
        Try
            r_sErrMsg = ""
            ValidateFWDEntry = True
            ' txtVeto holds the Boolean text written by VetoChecking. Only the exact text "False"
            ' blocks the save, so an empty box, as left for closes or before any check, lets
            ' validation go on.
            If txtVeto.Text = "False" Then
                r_sErrMsg = "Veto Failed! Unable to Save!"
                GoTo Err
            Else
                ' The open provider always runs. The close provider is added for closes, so a
                ' close must meet both rule sets of its mode.
                If bWSFlag Then
                    If dvpFWDWSOpen.Validate() = False Then GoTo Err
                    If rgOpenClose.SelectedIndex = 1 Then
                        If dvpFWDWSClose.Validate() = False Then GoTo Err
                    End If

                Else

                    If dvpFWDOpen.Validate() = False Then GoTo Err
                    If rgOpenClose.SelectedIndex = 1 Then
                        If dvpFWDClose.Validate() = False Then GoTo Err
                    End If

                End If
            End If

            ' The GoTo pair makes Err set False only on a failed path; a clean run jumps past it
            ' to Pass.
            If ValidateFWDEntry Then GoTo Pass
Err:        ValidateFWDEntry = False
Pass:
        Catch ex As Exception
            ValidateFWDEntry = False
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function

    ''' <summary>
    ''' Resends an edited deal through RecreateFWDEvent with the same field reading, security check
    ''' and validation as SaveForwardDeal. It returns True on success and False on validation
    ''' failure or a handled exception.
    ''' </summary>
    Private Function UpdateFWDDeal() As Boolean
        Try
            Dim sOpenClose As String 'eg. WO
            Dim sFundCode As String 'eg. $$
            Dim sStockCode As String
            Dim sFIDCode As String
            Dim dExRateClient As Decimal

            Dim sStockHedgeCurr As String
            Dim iCalMethod As Integer

            Dim dDealNominal As Double 'eg. 1.00
            Dim dSettledAmt As Double
            Dim dSettledBnkAmt As Double

            Dim dWSProfit As Double

            Dim sSettledCurr As String 'eg. MYR
            Dim dtTrade As Date
            Dim dtSpot As Date
            Dim dtMaturity As Date

            Dim dtAcc As Date
            Dim dtContr As Date

            Dim decReferenceRate As Decimal
            Dim decWSRate As Decimal

            Dim sErrMsg As String = ""
            '------------------
            Dim sGroupID As String = ""
            Dim sMasterID As String = ""
            Dim sParcelID As String = ""
            Dim sMasterBuyID As String = ""

            Dim decOrgRefRate As Decimal = 0

            UpdateFWDDeal = True

            sGroupID = txtGroupID.Text
            sMasterID = txtMasterID.Text
            sParcelID = txtParcelID.Text
            sMasterBuyID = txtMasterBuyID.Text

            sFundCode = Trim(cmbFundCode.Text)
            sStockCode = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue
            sFIDCode = Trim(cmbFI.Text)
            sSettledCurr = cmbSettledCurr.Text

            dtTrade = dtpTradeDate.DateTime
            dtSpot = dtpSpotDate.DateTime
            dtMaturity = dtpMaturityDate.DateTime
            dtAcc = dtpAccDate.DateTime
            dtContr = dtpFixDate.DateTime

            If rgOpenClose.SelectedIndex = 0 Then 'Open
                sOpenClose = "WO"
                dSettledAmt = 0
                dSettledBnkAmt = 0
                dDealNominal = CalcFaceValue.Value
            Else
                sOpenClose = "WC"
                dSettledAmt = CalcSettledAmt.Value
                dSettledBnkAmt = CalcSettleBnkAmt.Value
                dDealNominal = CalcFaceValue.Value * -1
            End If

            If bWSFlag Then
                decReferenceRate = CalcListRefPrice.Value
                decWSRate = CalcListWSPrice.Value
                dExRateClient = CalcExRateBnk.Value
                dWSProfit = CalcWSProfit.Value
            Else
                decReferenceRate = CalcListRefPrice.Value
                ' Unlike SaveForwardDeal, the non-WS branch takes the WS rate from CalcListWSPrice
                ' and does not copy the reference rate.
                decWSRate = CalcListWSPrice.Value
                dExRateClient = CalcExRateClient.Value
                dWSProfit = 0.0
                dSettledBnkAmt = dSettledAmt
            End If

            ' On a close only the reference rate is swapped for the original price; decWSRate
            ' keeps the value read above.
            If sOpenClose = "WC" Then
                decOrgRefRate = decReferenceRate
                decReferenceRate = CalcOriRefPrice.Value
            End If

            'Verify Security code is exist
            If (Not txtCurr1.Text = "" And Not txtCurr2.Text = "" And Not txtCshCP.Text = "") Then
                sStockHedgeCurr = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString
                If cmbHedgeCurr.Text = sStockHedgeCurr Then
                    iCalMethod = 1
                Else
                    iCalMethod = -1
                End If

                CheckSecCodeExist(sStockCode, cmbSettledCurr.EditValue, iCalMethod)

                FendarenServices.UtilityService.GetStockCurrency(sStockCode)
            End If

            If sFundCode <> "" Then FendarenServices.UtilityService.GetFundCurrency(sFundCode)

            If ValidateFWDEntry(sErrMsg) = False Then
                MessageBox.Show(IIf(sErrMsg = "", strMsgDataValidationFail, sErrMsg),
                                 strMsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' Same argument list as SaveForwardDeal, except that the flag after chkAutoSettle
                ' is True here.
                FendarenServices.ProcessingService.RecreateFWDEvent(sGroupID, sMasterID, sOpenClose, sFundCode,
                                                                 dtTrade, dtSpot, dtMaturity, dtAcc, dtContr,
                                                                 dDealNominal,
                                                                 dSettledAmt, sFIDCode, dExRateClient,
                                                                 CalcFwdPtClient.Value, CalcFwdPointBnk.Value, CDbl(decWSRate),
                                                                 CDbl(decReferenceRate), dSettledBnkAmt,
                                                                 dWSProfit, sSettledCurr, sStockCode, "", Trim(rtbRemarks.Text), Date.Now.ToString, SecurityManager.CurrentUser.U_ID, sParcelID, True, chkAutoSettle.EditValue, True, txtHedgeTagKey.Text, sMasterBuyID, txtValCode.Text,
                                                                 IIf(sOpenClose = "WO", txtRefNo.Text, txtOpenRefNo.Text), dtPurchaseDate, txtRefNo.Text, CDbl(decOrgRefRate))

                DevExpress.XtraEditors.XtraMessageBox.Show("Create Currency Forward Event Done.",
                                                               MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' As in SaveForwardDeal, the jump keeps the True result and skips the failure
                ' assignment.
                If UpdateFWDDeal Then GoTo Pass
            End If
            UpdateFWDDeal = False

        Catch ex As Exception
            UpdateFWDDeal = False
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
Pass:
    End Function

    ''' <summary>
    ''' Empties the deal fields and resets every date, including the fixing date, to the business
    ''' date. Unlike Init, it leaves the open/close choice, the button states, the date floors and
    ''' the WS price panel layout unchanged.
    ''' </summary>
    Public Sub ClearDataField()
        Try

            cmbFundCode.EditValue = ""
            cmbFundCode.Text = ""

            dtpTradeDate.DateTime = dtBoBizDate
            dtpAccDate.DateTime = dtBoBizDate
            dtpSpotDate.DateTime = dtBoBizDate
            dtpMaturityDate.DateTime = dtBoBizDate
            dtpFixDate.DateTime = dtBoBizDate

            cmbFI.EditValue = ""
            cmbFI.Text = ""

            cmbTrnType.Enabled = False

            cmbCurrPair.EditValue = ""
            cmbCurrPair.Text = ""
            cmbHedgeCurr.EditValue = ""
            cmbHedgeCurr.Text = ""
            cmbSettledCurr.EditValue = ""
            cmbSettledCurr.Text = ""
            txtHedgeCur.Text = ""
            txtSettleCur.Text = ""
            txtRefSettCur.Text = ""
            txtCloseRefSettCur.Text = ""

            CalcFaceValue.Value = 0
            CalcListWSPrice.Value = 0
            CalcListRefPrice.Value = 0
            CalcOriRefPrice.Value = 0
            CalcExRateBnk.Value = 0
            CalcExRateClient.Value = 0
            CalcSettleBnkAmt.Value = 0
            CalcSettledAmt.Value = 0
            calcRefSettleAmt.Value = 0
            calcCloseRefSettleAmt.Value = 0

            chkAutoSettle.Checked = False
            chkOvrRefPrice.Checked = False
            gcReferencePrice.Visible = False

            CalcFwdPtClient.Value = 0
            CalcFwdPointBnk.Value = 0
            pcWSProfit.Visible = False

            picError.Visible = False
            ' In WS mode the profit panel is shown again and left enabled, whereas Init shows it
            ' disabled.
            If bWSFlag Then
                pcWSProfit.Visible = True
                pcWSProfit.Enabled = True
            End If
            CalcWSProfit.Value = 0

            rtbRemarks.Text = ""

            txtDealer.Text = ""
            txtGroupID.Text = ""
            txtMasterID.Text = ""
            txtParcelID.Text = ""
            txtMasterBuyID.Text = ""
            txtClientRegion.Text = ""
            txtClientType.Text = ""

            ' Restores the fixed "DCF" stock code prefix after clearing, as Init does.
            txtCurr.EditValue = "DCF"
            txtCurr1.EditValue = ""
            txtCurr2.EditValue = ""
            txtCshCP.EditValue = ""

            gcRevDetails.Visible = False
            dtpRevAccDate.DateTime = dtBoBizDate
            dtpRevDate.DateTime = dtBoBizDate

            RemoveControlError()

        Catch ex As Exception
            ' This handler passes "Presentation" as the policy name, unlike the
            ' "PresentationPolicy" used in the other methods.
            If ExceptionPolicy.HandleException(ex, "Presentation") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Each of the four validation providers only clears the controls in its own array, so a
    ''' control that a provider validates must be listed in that provider's array to have its error
    ''' icon removed.
    ''' </summary>
    Private Sub RemoveControlError()
        Dim objEachControl As Object

        For Each objEachControl In objValidate
            dvpFWDOpen.RemoveControlError(objEachControl)
        Next

        For Each objEachControl In objValidateClose
            dvpFWDClose.RemoveControlError(objEachControl)
        Next

        For Each objEachControl In objValidateWS
            dvpFWDWSOpen.RemoveControlError(objEachControl)
        Next

        For Each objEachControl In objValidateWSClose
            dvpFWDWSClose.RemoveControlError(objEachControl)
        Next
    End Sub

    ''' <summary>
    ''' Asks the limit engine whether the fund may trade this stock code and stores the result as
    ''' text in txtVeto, with the engine's message in txtVetoErr.
    ''' </summary>
    Private Sub VetoChecking()
        Dim bVeto As Boolean
        Dim sMsg As String
        Dim sFundCode As String = ""
        Dim sStockCode As String = ""

        txtVeto.Text = ""
        txtVetoErr.Text = ""

        sFundCode = Trim(cmbFundCode.EditValue)
        sStockCode = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue

        ' Only open deals with a fund code are checked. In every other case txtVeto stays empty,
        ' which ValidateFWDEntry treats as passing.
        If sFundCode <> "" And rgOpenClose.SelectedIndex = 0 Then
            bVeto = FendarenServices.LimitEngineService.GetVetoByFundStock(sFundCode, sStockCode, sMsg, CurrencyForward)
            ' Assigning the Boolean to Text stores "True" or "False", which ValidateFWDEntry
            ' compares against.
            txtVeto.Text = bVeto
            txtVetoErr.Text = sMsg
        End If
    End Sub

    ''' <summary>
    ''' Sets Enabled on each element through late binding, so any element without an Enabled member
    ''' fails at run time rather than at compile time.
    ''' </summary>
    Private Sub EnableCtrl(ByVal v_obj As Object(), ByVal v_bEnable As Boolean)
        Dim objEach As Object
        For Each objEach In v_obj
            objEach.enabled = v_bEnable
        Next
    End Sub
#End Region

End Class
