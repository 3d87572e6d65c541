' Drives the interactive side of a currency-forward booking screen. Edits to rates, face value,
' reference prices and the settlement currency recompute the client, bank and reference settlement
' amounts. Date, fund, counterparty and open/close changes keep dependent dates, button states and
' the valuation code in step. Two shared flags steer the work: bLoad suppresses recalculation and
' code building while data is loaded, and bWSFlag adds the bank-side amount and profit. Every
' event handler passes its exceptions to the Enterprise Library policy "PresentationPolicy", and
' several handlers set other editors, which raises those editors' own change events in turn.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenCommonLib
Imports ZallaNia
Imports PelnoVik
Imports NordeTor.CmnCtrlValidation
Imports NordeTor.CmnValidation
Imports FendarenVariableConst.GlobalVariables

Partial Public Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Memeber Variable"


#End Region

#Region "General Function"

    ''' <summary>
    ''' Rebuilds txtValCode from the reference number or from the currency, counterparty and
    ''' maturity fields, and is called after each of those inputs changes.
    ''' </summary>
    Private Sub SetValCode()
        ' Only an opening deal outside loading gets a new code, so loaded or closing deals keep
        ' the code they already have.
        If rgOpenClose.SelectedIndex = 0 And Not bLoad Then
            If chkValCode.Checked Then
                ' With the box ticked, the reference number is used as the valuation code as it
                ' stands.
                txtValCode.Text = txtRefNo.Text
            Else
                If txtCurr.Text <> "" And txtCurr1.Text <> "" And txtCurr2.Text <> "" And txtCshCP.Text <> "" Then
                    ' The segments are joined with "*", and the counterparty segment is the text
                    ' copied in by cmbFI_EditValueChanged.
                    Dim strValCode As String = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue
                    ' Day and month are left-padded to two digits by prefixing "0" and keeping the
                    ' right two characters, so day 5 and month 3 give "0503" and day 15 gives
                    ' "15", followed by the four-digit year.
                    txtValCode.Text = strValCode & "*" & Strings.Right("0" & dtpMaturityDate.DateTime.Day, 2) & Strings.Right("0" & dtpMaturityDate.DateTime.Month, 2) & dtpMaturityDate.DateTime.Year

                Else
                    ' A blank field among the four clears the code instead of leaving a partial
                    ' one.
                    txtValCode.Text = ""
                End If
            End If
        End If
    End Sub

#End Region

#Region "Component Event"
    ''' <summary>
    ''' Copies the chosen institution into the counterparty field, then rebuilds the valuation code
    ''' and reruns the veto check.
    ''' </summary>
    Private Sub cmbFI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFI.EditValueChanged
        Try
            If cmbFI.EditValue <> "" Then
                ' The lookup's display text, not its key value, is stored, and this text becomes
                ' the last segment of the valuation code.
                txtCshCP.EditValue = CType(cmbFI, LookUpEdit).Text
            Else
                txtCshCP.EditValue = ""
            End If
            ' Runs after txtCshCP is set so SetValCode reads the new counterparty.
            Call SetValCode()
            Call VetoChecking()
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; otherwise the
            ' exception is treated as handled and the handler returns quietly.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Accounting and spot dates follow the trade date each time it changes, overwriting any
    ''' earlier entry in those editors.
    ''' </summary>
    Private Sub dtpTradeDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTradeDate.EditValueChanged
        Try
            dtpAccDate.EditValue = dtpTradeDate.EditValue
            dtpSpotDate.EditValue = dtpTradeDate.EditValue
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name this runs on EditValueChanged of each listed editor and picks the
    ''' calculation from sender.name through late binding. Changes to CalcFwdPtClient and
    ''' CalcFwdPointBnk match none of the name checks below, so their new values are only used on
    ''' the next change of a field that is checked.
    ''' </summary>
    Private Sub CalculateControl_LostFocus(sender As Object, e As EventArgs) Handles CalcFwdPtClient.EditValueChanged, CalcFaceValue.EditValueChanged, CalcListRefPrice.EditValueChanged, CalcFwdPointBnk.EditValueChanged, CalcExRateBnk.EditValueChanged, CalcExRateClient.EditValueChanged, cmbSettledCurr.EditValueChanged
        Try

            Dim dblSettledAmt As Double
            Dim dblRefSettleAmt As Double
            Dim dblCloseRefSettleAmt As Double
            Dim dblCloseSettledAmt As Double
            Dim dblCloseClientAmt As Double
            Dim strDIFC As String
            Dim CRefPrice As Decimal = 0
            Dim BRefPrice As Decimal = 0

            ''recalculate ToClientSettleAmt
            If (((sender.name = "CalcExRateClient") Or (sender.name = "CalcListRefPrice")) And Not bLoad) Then
                ' Client-side settlement for a changed client rate or listed reference price needs
                ' both a currency pair and a hedge currency.
                If CType(cmbCurrPair, LookUpEdit).Text <> "" And CType(cmbHedgeCurr, TextEdit).Text <> "" Then
                    ' When the hedge currency equals the pair part GetParam returns for index 1,
                    ' prices are used as quoted; otherwise both sides are inverted before
                    ' subtracting.
                    strDIFC = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString()

                    If CalcFaceValue.Value <> 0 And CalcExRateClient.Value <> 0 Then
                        If CType(cmbHedgeCurr, TextEdit).Text = strDIFC Then
                            ' Example: client rate 1.2500 plus points 0.0030 gives 1.2530; against
                            ' a reference of 1.2400 on face 1,000,000 the settled amount is 0.0130
                            ' × 1,000,000 = 13,000 before currency rounding.
                            CRefPrice = Math.Round(CalcFwdPtClient.Value + CalcExRateClient.Value, 8, MidpointRounding.AwayFromZero)
                            dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - CalcListRefPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                        ElseIf CalcListRefPrice.Value <> 0 Then
                            ' Inverted case: points are added to 1 / rate, and the reference is
                            ' also taken as 1 / price, so a zero reference skips the amount.
                            CRefPrice = (CalcFwdPtClient.Value + (1 / CalcExRateClient.Value))
                            dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - (1 / CalcListRefPrice.Value)) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                        End If
                        ' If the inverted branch was skipped, dblSettledAmt is still 0 and zero is
                        ' written.
                        CalcSettledAmt.Value = CDec(dblSettledAmt)

                        If bWSFlag = True Then
                            ' Profit here is the spread between the listed reference price and the
                            ' listed WS price, times the face value.
                            dblCloseSettledAmt = FendarenServices.UtilityService.CurrencyRound((CalcListRefPrice.Value - CalcListWSPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            CalcWSProfit.Value = CDec(dblCloseSettledAmt)
                        End If
                    End If

                Else
                    ' Without a pair or hedge currency the user is sent to the pair and every
                    ' later block is skipped.
                    cmbCurrPair.Focus()
                    Exit Sub
                End If

            End If

            ' A new face value recalculates the bank-side amount and profit first (WS mode only),
            ' then the client settled amount.
            If ((sender.name = "CalcFaceValue") And Not bLoad) Then
                If CType(cmbCurrPair, LookUpEdit).Text <> "" And CType(cmbHedgeCurr, TextEdit).Text <> "" Then
                    strDIFC = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString()
                    If bWSFlag = True AndAlso (sender.Value <> 0 And CalcExRateBnk.Value <> 0) Then
                        If CType(cmbHedgeCurr, TextEdit).Text = strDIFC Then
                            ' The bank reference price mirrors the client one but uses bank points
                            ' and rate, and is compared with the listed WS price instead of the
                            ' listed reference price.
                            BRefPrice = Math.Round(CalcFwdPointBnk.Value + CalcExRateBnk.Value, 8, MidpointRounding.AwayFromZero)
                            dblCloseRefSettleAmt = FendarenServices.UtilityService.CurrencyRound((BRefPrice - CalcListWSPrice.Value) * sender.Value, cmbSettledCurr.EditValue)
                        ElseIf CalcListWSPrice.Value <> 0 Then
                            BRefPrice = (CalcFwdPointBnk.Value + (1 / CalcExRateBnk.Value))
                            dblCloseRefSettleAmt = FendarenServices.UtilityService.CurrencyRound((BRefPrice - (1 / CalcListWSPrice.Value)) * sender.Value, cmbSettledCurr.EditValue)

                        End If
                        CalcSettleBnkAmt.Value = CDec(dblCloseRefSettleAmt)
                        ' WS profit is refreshed here as well because it scales with the face
                        ' value.
                        dblCloseSettledAmt = FendarenServices.UtilityService.CurrencyRound((CalcListRefPrice.Value - CalcListWSPrice.Value) * sender.Value, cmbSettledCurr.EditValue)
                        CalcWSProfit.Value = CDec(dblCloseSettledAmt)
                    End If
                    ' The same client calculation as the first block, using the new face value
                    ' taken from sender.
                    If (sender.Value <> 0 And CalcExRateClient.Value <> 0) Then
                        If CType(cmbHedgeCurr, TextEdit).Text = strDIFC Then
                            CRefPrice = Math.Round(CalcFwdPtClient.Value + CalcExRateClient.Value, 8, MidpointRounding.AwayFromZero)
                            dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - CalcListRefPrice.Value) * sender.Value, cmbSettledCurr.EditValue)
                        ElseIf CalcListRefPrice.Value <> 0 Then
                            CRefPrice = (CalcFwdPtClient.Value + (1 / CalcExRateClient.Value))
                            dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - (1 / CalcListRefPrice.Value)) * sender.Value, cmbSettledCurr.EditValue)
                        End If
                        CalcSettledAmt.Value = CDec(dblSettledAmt)

                    End If
                Else
                    cmbCurrPair.Focus()
                    Exit Sub
                End If
            End If

            If ((sender.name = "CalcExRateBnk") And Not bLoad) Then

                ' The client rate is made equal to the bank rate first; if that changes its value,
                ' CalcExRateClient raises its own EditValueChanged and this handler runs for it
                ' before going on.
                CalcExRateClient.Value = CalcExRateBnk.Value
                If CType(cmbCurrPair, LookUpEdit).Text <> "" And CType(cmbHedgeCurr, TextEdit).Text <> "" Then
                    strDIFC = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString()

                    ' Outside WS mode a bank rate change only copies the rate across.
                    If bWSFlag = True AndAlso (sender.Value <> 0 And CalcExRateBnk.Value <> 0) Then
                        If CType(cmbHedgeCurr, TextEdit).Text = strDIFC Then
                            BRefPrice = Math.Round(CalcFwdPointBnk.Value + sender.value, 8, MidpointRounding.AwayFromZero)
                            dblCloseRefSettleAmt = FendarenServices.UtilityService.CurrencyRound((BRefPrice - CalcListWSPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            CRefPrice = Math.Round(CalcFwdPtClient.Value + CalcExRateClient.Value, 8, MidpointRounding.AwayFromZero)
                            dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - CalcListRefPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                        Else
                            ' In the inverted branch, zero listed prices leave the matching
                            ' amounts at 0 rather than dividing by zero.
                            BRefPrice = CalcFwdPointBnk.Value + (1 / sender.Value)
                            If CalcListWSPrice.Value <> 0 Then dblCloseRefSettleAmt = FendarenServices.UtilityService.CurrencyRound((BRefPrice - (1 / CalcListWSPrice.Value)) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            CRefPrice = CalcFwdPtClient.Value + (1 / CalcExRateClient.Value)
                            If CalcListRefPrice.Value <> 0 Then dblSettledAmt = FendarenServices.UtilityService.CurrencyRound((CRefPrice - (1 / CalcListRefPrice.Value)) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                        End If
                        CalcSettledAmt.Value = CDec(dblSettledAmt)
                        CalcSettleBnkAmt.Value = CDec(dblCloseRefSettleAmt)
                        ' Client amount, bank amount and WS profit are all written together, so
                        ' all three reflect the same rates.
                        dblCloseSettledAmt = FendarenServices.UtilityService.CurrencyRound((CalcListRefPrice.Value - CalcListWSPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                        CalcWSProfit.Value = CDec(dblCloseSettledAmt)
                    End If

                Else
                    cmbCurrPair.Focus()
                    Exit Sub
                End If
            End If

            ' Reference and closing client amounts are also computed while loading, and a
            ' settlement currency change reaches only this block, so amounts are re-rounded in the
            ' new currency.
            If (sender.name = "CalcListRefPrice" Or sender.name = "CalcFaceValue" Or sender.name = "cmbSettledCurr" Or sender.name = "CalcExRateClient") Then
                If CType(cmbCurrPair, LookUpEdit).Text <> "" And CType(cmbHedgeCurr, TextEdit).Text <> "" Then
                    strDIFC = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString()
                    If CalcFaceValue.Value <> 0 And CalcListRefPrice.Value <> 0 Then
                        If CType(cmbHedgeCurr, TextEdit).Text = strDIFC Then
                            ' The reference amount is negative: a reference of 1.2400 on face
                            ' 1,000,000 gives -1,240,000 before rounding.
                            dblRefSettleAmt = FendarenServices.UtilityService.CurrencyRound(-CalcListRefPrice.Value * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            If CalcExRateClient.Value <> 0 Then
                                CRefPrice = Math.Round(CalcFwdPtClient.Value + CalcExRateClient.Value, 8, MidpointRounding.AwayFromZero)
                                dblCloseClientAmt = FendarenServices.UtilityService.CurrencyRound(CRefPrice * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            End If
                        Else
                            ' Inverted pair: the reference becomes 1 / price; the outer check
                            ' already rules out a zero reference price.
                            dblRefSettleAmt = FendarenServices.UtilityService.CurrencyRound(-(1 / CalcListRefPrice.Value) * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            If CalcExRateClient.Value <> 0 Then
                                CRefPrice = CalcFwdPtClient.Value + (1 / CalcExRateClient.Value)
                                dblCloseClientAmt = FendarenServices.UtilityService.CurrencyRound(CRefPrice * CalcFaceValue.Value, cmbSettledCurr.EditValue)
                            End If
                        End If

                        calcRefSettleAmt.Value = CDec(dblRefSettleAmt)
                        ' With a zero client rate, dblCloseClientAmt stays 0 and the closing
                        ' amount shows zero.
                        calcCloseRefSettleAmt.Value = CDec(dblCloseClientAmt)
                    End If

                Else
                    ' Being the last block, there is nothing left to skip, so no Exit Sub is
                    ' needed.
                    cmbCurrPair.Focus()

                End If
            End If

        Catch ex As Exception
            ' Unlike the other handlers, this one rethrows every exception after the policy has
            ' handled it, whatever the policy returns.
            ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            Throw

        End Try
    End Sub


    ''' <summary>
    ''' The reversal date follows the reversal accounting date.
    ''' </summary>
    Private Sub dtpRevAccDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRevAccDate.EditValueChanged
        Try
            dtpRevDate.DateTime = dtpRevAccDate.DateTime
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 labels the save button for a new entry; any other transaction type labels it for an
    ''' update.
    ''' </summary>
    Private Sub cmbTrnType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTrnType.SelectedIndexChanged
        Try
            If cmbTrnType.SelectedIndex = 0 Then
                btnSave.Text = StrModeSave
            Else
                btnSave.Text = StrModeUpdate
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Index 0 sets the screen up for opening a position and any other index for closing one,
    ''' enabling and showing the controls that mode uses.
    ''' </summary>
    Private Sub rgOpenClose_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgOpenClose.SelectedIndexChanged
        Try
            If rgOpenClose.SelectedIndex = 0 Then

                ' When opening, there is no holding to list and no auto-settle or reference
                ' override, because those apply to closing deals.
                Me.btnListHolding.Enabled = False
                Me.btnEdit.Enabled = True
                Me.btnReverse.Enabled = False
                Me.chkAutoSettle.Enabled = False
                Me.chkOvrRefPrice.Enabled = False

                Me.btnSave.Enabled = True

                ' In WS mode the WS price and profit panels stay visible, but the profit panel is
                ' read-only when opening.
                If bWSFlag = True Then
                    pcListWSPrice.Visible = True
                    pcListRefPrice.Visible = True
                    pcExRateBnk.Enabled = False
                    pcExRateClient.Enabled = False
                    pcWSProfit.Visible = True
                    pcWSProfit.Enabled = False
                    CalcExRateClient.Enabled = True

                Else
                    ' Outside WS mode the bank rate panel is hidden in both modes, leaving only
                    ' the client side.
                    pcListWSPrice.Visible = False
                    pcListRefPrice.Visible = True
                    pcExRateBnk.Visible = False
                    pcExRateClient.Enabled = False

                End If

                Me.txtHedgeTagKey.Enabled = True
                Me.txtValCode.Enabled = True
                Me.chkValCode.Enabled = True
                ' Clearing the tick raises CheckedChanged when it was set, so SetValCode rebuilds
                ' the code from the fields because the index is already 0.
                Me.chkValCode.Checked = False

                ' EnableCtrl switches the controls gathered in objClose together, enabled for
                ' opening and disabled for closing.
                EnableCtrl(objClose, True)

            Else

                ' Closing starts from a listed holding, so the save button is off until that path
                ' enables it.
                Me.btnListHolding.Enabled = True
                Me.btnSave.Enabled = False
                Me.btnEdit.Enabled = True
                Me.btnReverse.Enabled = False
                Me.chkAutoSettle.Enabled = True
                Me.chkOvrRefPrice.Enabled = True

                ' When closing, the client rate editor is locked and the bank rate and WS profit
                ' become editable.
                If bWSFlag = True Then
                    pcListWSPrice.Visible = True
                    pcListRefPrice.Visible = True
                    pcExRateBnk.Enabled = True
                    pcExRateClient.Enabled = True
                    pcWSProfit.Visible = True
                    pcWSProfit.Enabled = True
                    CalcWSProfit.Enabled = True
                    CalcExRateClient.Enabled = False

                Else
                    pcListWSPrice.Visible = False
                    pcListRefPrice.Visible = True
                    pcExRateBnk.Visible = False
                    pcExRateClient.Enabled = True

                End If

                Me.txtHedgeTagKey.Enabled = False
                Me.txtValCode.Enabled = False
                Me.chkValCode.Enabled = False
                Me.chkValCode.Checked = False
                ' Veto results from an opening entry are cleared because closing does not use
                ' them.
                Me.txtVeto.Text = ""
                Me.txtVetoErr.Text = ""
                EnableCtrl(objClose, False)

            End If

            ' Error marks from the previous mode are cleared after the switch.
            Call RemoveControlError()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
                ' When the policy swallows the exception, the handler simply returns.
                Exit Sub
            End If
        End Try
    End Sub

    Private Sub cmbFundCode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFundCode.EditValueChanged
        Try
            ' A fund change reruns the veto check against the new fund.
            Call VetoChecking()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            Else
            End If
        End Try
    End Sub

    Private Sub dtpMaturityDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMaturityDate.EditValueChanged
        Try
            ' The fixing date is two working days before maturity on the global currency's
            ' calendar; the valuation code carries the maturity date.
            If IsDate(dtpMaturityDate.EditValue) Then
                ' IsDate skips a cleared or invalid entry, so neither the fixing date nor the
                ' valuation code changes then.
                dtpFixDate.EditValue = FendarenServices.UtilityService.GetWorkDay(CDate(dtpMaturityDate.EditValue), -2, sGlobalCountryCode)
                Call SetValCode()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub chkValCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkValCode.CheckedChanged
        Try
            ' Toggling switches the valuation code between the reference number and the composite
            ' built from the fields.
            Call SetValCode()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub chkOvrRefPrice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOvrRefPrice.CheckedChanged
        Try
            ' Ticked, the reference price of the closing deal can be overwritten. Unticked, it is
            ' locked again at the price the position was opened with, and the amounts follow.
            CalcListRefPrice.Properties.ReadOnly = Not chkOvrRefPrice.Checked
            If chkOvrRefPrice.Checked Then
                CalcListRefPrice.BackColor = Color.LightGoldenrodYellow
            Else
                CalcListRefPrice.BackColor = Color.White
                ' Restoring the original price raises CalcListRefPrice's EditValueChanged, which
                ' recalculates the amounts through CalculateControl_LostFocus.
                CalcListRefPrice.Value = CalcOriRefPrice.Value
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

#End Region

End Class
