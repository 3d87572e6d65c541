' Code-behind for a currency forward deal screen, handling its currency pair, the New, Edit, Save,
' Reverse and holding-list buttons, and valuation code changes. A pair selection fills the hedge
' and settlement currency combos, and the hedge choice then sets the settlement side to the pair's
' other currency. Edit and List Holding both copy the first row of a dialog's returned table into
' the controls. The shared bLoad flag, set during that copy, keeps the pair handler from zeroing
' the loaded amounts. cmbTrnType and btnSave.Text together choose whether Save inserts or updates,
' and every successful action ends in Init to reset the screen.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.Utils
Imports PelnoVik.FendarenServices
Imports PelnoVik.FendarenServices.UtilityService
Imports FendarenCommonLib.ClassCommonLib


Partial Public Class UcRPCurrencyForwardBO
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Clears both currency combos and all four currency text boxes before anything else, so an
    ''' empty or changed pair never leaves currencies from the previous pair on screen.
    ''' </summary>
    Private Sub cmbCurrPair_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCurrPair.EditValueChanged
        Try
            cmbHedgeCurr.Properties.Items.Clear()
            cmbSettledCurr.Properties.Items.Clear()
            cmbHedgeCurr.Text = ""
            cmbSettledCurr.Text = ""
            txtSettleCur.Text = ""
            txtHedgeCur.Text = ""
            txtCloseRefSettCur.Text = ""
            txtRefSettCur.Text = ""

            ' An empty pair stops here, with both combos left empty and without the amounts being
            ' zeroed.
            If cmbCurrPair.Text = "" Then
                Exit Sub
            End If

            ' The pair's description is looked up, and GetParam positions 1 and 2 on "/" become
            ' the two currencies offered in both combos. For example, a description of "EUR/USD"
            ' offers EUR and USD.
            Dim strdesc AS String = UtilityService.GetDesc("qCurrencyPair", "aaDORDAVIOCurrencyPairCalsavo", "qCurrencyPair", cmbCurrPair.Text, "")
            Dim strCurr1 As String = GetParam(strdesc, "/", 1).ToString
            Dim strCurr2 As String = GetParam(strdesc, "/", 2).ToString


            cmbHedgeCurr.Properties.Items.Add(strCurr1)
            cmbHedgeCurr.Properties.Items.Add(strCurr2)

            cmbSettledCurr.Properties.Items.Add(strCurr1)
            cmbSettledCurr.Properties.Items.Add(strCurr2)

            ' Only a new opening deal takes the pair's edit value as its default hedge tag key; a
            ' loaded or closing deal keeps its own key.
            If rgOpenClose.SelectedIndex = 0 And bNew = True Then
                txtHedgeTagKey.Text = cmbCurrPair.EditValue
            End If

            ' When the user changes the pair, the face value and prices are zeroed. While Edit or
            ' List Holding is filling the screen (bLoad True), the loaded amounts are kept.
            If bLoad = False Then
                CalcFaceValue.Value = 0
                CalcListRefPrice.Value = 0
                calcRefSettleAmt.Value = 0


            End If

            Exit Sub
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a change of the hedge currency. The settlement currency is always the pair's other
    ''' side, so the user picks only one of the two.
    ''' </summary>
    Private Sub cmbCurrency_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHedgeCurr.EditValueChanged
        Try

            If cmbCurrPair.Text <> "" Then

                ' The pair is split from the combo's displayed text here, not from the looked-up
                ' description used in the pair handler.
                Dim strdesc AS String = cmbCurrPair.Text
                Dim strCurr1 As String = GetParam(strdesc, "/", 1).ToString
                Dim strCurr2 As String = GetParam(strdesc, "/", 2).ToString

                ' For example, with pair text "EUR/USD", choosing EUR sets the settled currency to
                ' USD and fills all three settlement and reference boxes with USD. A hedge value
                ' matching neither part changes none of them.
                If cmbHedgeCurr.EditValue = strCurr1 Then
                    cmbSettledCurr.EditValue = strCurr2
                    txtHedgeCur.Text = strCurr1
                    txtRefSettCur.Text = strCurr2
                    txtCloseRefSettCur.Text = strCurr2
                    txtSettleCur.Text = strCurr2
                ElseIf cmbHedgeCurr.EditValue = strCurr2 Then
                    cmbSettledCurr.EditValue = strCurr1
                    txtHedgeCur.Text = strCurr2
                    txtRefSettCur.Text = strCurr1
                    txtCloseRefSettCur.Text = strCurr1
                    txtSettleCur.Text = strCurr1
                End If

                ' txtCurr1 and txtCurr2 are copied only once both sides are known, so a
                ' half-filled pair does not overwrite them.
                If cmbHedgeCurr.EditValue <> "" And cmbSettledCurr.EditValue <> "" Then
                    txtCurr1.Text = cmbHedgeCurr.Text
                    txtCurr2.Text = cmbSettledCurr.Text
                End If

            End If

            ' Runs after every hedge change, even when no pair is selected, so the valuation code
            ' and checks follow the current currencies.
            SetValCode()

            VetoChecking()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' cmbTrnType index 0 with the save caption inserts a new deal. Any other index with the update
    ''' caption updates the loaded deal.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If cmbTrnType.SelectedIndex = 0 Then

                If btnSave.Text = StrModeSave Then
                    ' A False result leaves the entered data on screen for correction, and Init is
                    ' skipped.
                    If SaveForwardDeal() = False Then
                        Exit Sub
                    End If
                End If


            Else
                If btnSave.Text = StrModeUpdate Then
                    If UpdateFWDDeal = False Then
                        Exit Sub
                    End If
                End If

            End If

            ' Init runs after a successful save or update. It also runs when the caption matches
            ' neither mode, in which case nothing was sent.
            Init()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Loads one existing deal chosen from a listing dialog for update or reversal, and switches
    ''' the screen to update mode.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            Dim strstockCd As String = ""
            Dim strClientRegion As String = ""
            Dim strClientType As String = ""

            Dim ofrm As FormFWDTrnListing = New FormFWDTrnListing
            ' DTGrid is replaced before the dialog opens, so a cancelled dialog cannot leave an
            ' older selection in place.
            Me.DTGrid = New DataTable

            Me.Cursor = Cursors.WaitCursor

            ofrm.Initialize()
            ofrm.ShowDialog()

            Me.DTGrid = ofrm.ReturnSelectedTran()
            ofrm.Dispose()

            ' A null or empty selection restores the cursor and leaves the current screen
            ' untouched.
            If Me.DTGrid Is Nothing Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Me.DTGrid.Rows.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If


            ' Init clears the screen before bLoad is raised, so the reset itself may still zero
            ' amounts while the loaded values then survive the pair change below.
            Init()

            bLoad = True

            ' Trn code "WO" loads as an opening deal with editable prices and valuation controls.
            ' Any other code loads as a closing deal with locked prices and a visible opening
            ' reference.
            If Me.DTGrid(0).Item("qTrnCode") = "WO" Then
                rgOpenClose.SelectedIndex = 0
                CalcFaceValue.EditValue = Me.DTGrid(0).Item("UnitFaceValue")
                CalcListWSPrice.Properties.ReadOnly = False
                CalcListWSPrice.BackColor = Color.LightGoldenrodYellow
                CalcListRefPrice.Properties.ReadOnly = False
                CalcListRefPrice.BackColor = Color.LightGoldenrodYellow
                txtHedgeTagKey.Enabled = True
                txtValCode.Enabled = True
                chkValCode.Enabled = True
                txtOpenRefNo.Visible = False
                lblOpenRefNo.Visible = False

            Else
                rgOpenClose.SelectedIndex = 1
                ' Closing deals show the stored face value negated; for example, a stored -500000
                ' displays as 500000.
                CalcFaceValue.EditValue = Me.DTGrid(0).Item("UnitFaceValue") * -1
                btnSave.Enabled = True
                CalcListWSPrice.Properties.ReadOnly = True
                CalcListWSPrice.BackColor = Color.White

                CalcListRefPrice.Properties.ReadOnly = True
                CalcListRefPrice.BackColor = Color.White
                txtHedgeTagKey.Enabled = False
                txtValCode.Enabled = False
                chkValCode.Enabled = False
                txtOpenRefNo.Visible = True
                lblOpenRefNo.Visible = True

                ' A closing deal's accounting date cannot fall before the purchase date of its
                ' position.
                dtpAccDate.Properties.MinValue = Me.DTGrid(0).Item("PurchaseDate")

            End If
            gcRevDetails.Visible = True
            ' Neither reversal date can fall before the deal's own accounting date.
            dtpRevDate.Properties.MinValue = Me.DTGrid(0).Item("AccDate")
            dtpRevAccDate.Properties.MinValue = Me.DTGrid(0).Item("AccDate")

            cmbFundCode.SetMyValue(Me.DTGrid(0).Item("qFundCode").ToString)

            cmbFI.SetMyValue(Me.DTGrid(0).Item("qCPCode").ToString)

            dtpTradeDate.DateTime = Me.DTGrid(0).Item("TradeDate")
            dtpAccDate.DateTime = Me.DTGrid(0).Item("AccDate")
            dtpSpotDate.DateTime = Me.DTGrid(0).Item("PayDate")
            dtpMaturityDate.DateTime = Me.DTGrid(0).Item("MaturityDate")
            dtpFixDate.DateTime = Me.DTGrid(0).Item("NCD")

            CalcListRefPrice.Value = Me.DTGrid(0).Item("fTranRefPrice")
            CalcOriRefPrice.Value = Me.DTGrid(0).Item("fTranRefPrice")
            CalcListWSPrice.Value = Me.DTGrid(0).Item("WSPrice")
            CalcExRateBnk.Value = Me.DTGrid(0).Item("TranPrice")
            CalcExRateClient.Value = Me.DTGrid(0).Item("TranPrice")
            CalcSettleBnkAmt.Value = Me.DTGrid(0).Item("WSSettledValue")
            CalcSettledAmt.Value = Me.DTGrid(0).Item("SCNetProceed")
            CalcWSProfit.Value = Me.DTGrid(0).Item("WSProfit")

            ' The stock code is split on "*": part 2 is the hedge currency, part 3 is the second
            ' currency and part 4 is the counterparty.
            strstockCd = Me.DTGrid(0).Item("qStockCode").ToString
            cmbFI.Text = GetParam(strstockCd, "*", 4)
            txtCurr1.Text = GetParam(strstockCd, "*", 2)
            txtCurr2.Text = GetParam(strstockCd, "*", 3)
            txtCshCP.Text = GetParam(strstockCd, "*", 4)

            txtGroupID.Text = Me.DTGrid(0).Item("qEventTrxID").ToString

            txtMasterID.Text = Me.DTGrid(0).Item("qMasterID").ToString
            txtParcelID.Text = Me.DTGrid(0).Item("ParcelID").ToString
            txtMasterBuyID.Text = Me.DTGrid(0).Item("MasterBuyID").ToString


            ' The pair is set while bLoad is True so that its handler rebuilds the currency lists
            ' without zeroing the face value and prices loaded above.
            cmbCurrPair.SetMyValue(UtilityService.GetDesc("qCurrencyPair", "aaDerSecurityPdf", "qStockCode", strstockCd, ""))

            ' Set after the pair, because a pair change clears both currency combos. The settled
            ' currency here comes from the SettCurrency column, not from the stock code.
            cmbHedgeCurr.Text = GetParam(strstockCd, "*", 2).ToString
            cmbSettledCurr.Text = Me.DTGrid(0).Item("SettCurrency")

            ' SetClientInfo fills the two ByRef strings from the fund code before they are shown.
            SetClientInfo(Me.DTGrid(0).Item("qFundCode"), strClientRegion, strClientType)
            txtClientRegion.Text = strClientRegion
            txtClientType.Text = strClientType

            txtHedgeTagKey.Text = Me.DTGrid(0).Item("qEvtDeclareID")
            txtValCode.Text = Me.DTGrid(0).Item("ValCode")
            txtRefNo.Text = Me.DTGrid(0).Item("ContractNote")
            txtOpenRefNo.Text = Me.DTGrid(0).Item("ContractNote")
            rtbRemarks.Text = Me.DTGrid(0).Item("Remarks")


            Me.Cursor = Cursors.Default

            ' The loaded deal's counterparty, pair and hedge currency are locked, and Reverse is
            ' enabled only for a deal loaded here.
            EnableCtrl(Me.objClose, True)

            cmbFI.Enabled = False
            cmbCurrPair.Enabled = False
            cmbHedgeCurr.Enabled = False
            btnSave.Text = StrModeUpdate
            btnReverse.Enabled = True
            rgOpenClose.Enabled = False
            gcRevDetails.Visible = True

            ' The transaction type and the update caption together route the next Save to
            ' UpdateFWDDeal.
            cmbTrnType.SelectedIndex = 1

            bLoad = False

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            ' Only when the exception policy absorbs the error is the wait cursor restored.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            Init()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' In closing mode, the holding picked from the list becomes the position this deal closes:
    ''' its fund, dates, face value, prices and IDs fill the screen as Edit fills a loaded closing
    ''' deal, and the deal is saved as new.
    ''' </summary>
    Private Sub btnListHolding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListHolding.Click
        Try
            Dim strstockCd As String = ""
            Dim strClientRegion As String = ""
            Dim strClientType As String = ""

            Dim frmListHolding As New FormCurrencyFwdHolding

            Me.Cursor = Cursors.WaitCursor

            ' One deal closes one holding.
            frmListHolding.Initialize(False)
            ' The dialog is modal, so the selection below is read only after the user closes it.
            frmListHolding.ShowDialog()

            Me.DTGrid = frmListHolding.ReturnSelectedTran()
            ' The cursor is restored before the null and empty checks, so a cancelled selection
            ' also returns to the normal cursor.
            Me.Cursor = Cursors.Default

            If Me.DTGrid Is Nothing Then
                Exit Sub
            End If

            If Me.DTGrid.Rows.Count = 0 Then
                Exit Sub
            End If

            ' bLoad stays True until the end of this method, so the pair set below does not zero
            ' the holding's face value and prices.
            bLoad = True

            ' The face value is that of the holding; the save sends it negated as a closing deal.
            CalcFaceValue.EditValue = Me.DTGrid(0).Item("UnitFaceValue")
            CalcListWSPrice.Properties.ReadOnly = True
            CalcListWSPrice.BackColor = Color.White
            CalcListRefPrice.Properties.ReadOnly = True
            CalcListRefPrice.BackColor = Color.White

            ' The closing deal cannot be booked before the position was bought.
            dtPurchaseDate = Me.DTGrid(0).Item("PurchaseDate")
            dtpAccDate.Properties.MinValue = dtPurchaseDate

            cmbFundCode.SetMyValue(Me.DTGrid(0).Item("qFundCode").ToString)

            dtpMaturityDate.DateTime = Me.DTGrid(0).Item("MaturityDate")
            dtpFixDate.DateTime = Me.DTGrid(0).Item("NCD")

            CalcListRefPrice.Value = Me.DTGrid(0).Item("fRefPrice")
            CalcOriRefPrice.Value = Me.DTGrid(0).Item("fRefPrice")
            CalcListWSPrice.Value = Me.DTGrid(0).Item("WSPrice")

            ' The holding's stock code is DCF*hedge currency*settlement currency*counterparty.
            strstockCd = Me.DTGrid(0).Item("qStockCode").ToString
            cmbFI.SetMyValue(GetParam(strstockCd, "*", 4))
            txtCurr1.Text = GetParam(strstockCd, "*", 2)
            txtCurr2.Text = GetParam(strstockCd, "*", 3)
            txtCshCP.Text = GetParam(strstockCd, "*", 4)

            ' The group ID is blank for a closing deal, where Edit loads the event's ID.
            ' MasterBuyID is not set here.
            txtGroupID.Text = ""
            txtMasterID.Text = Me.DTGrid(0).Item("qMasterID").ToString
            txtParcelID.Text = Me.DTGrid(0).Item("ParcelID").ToString

            cmbCurrPair.SetMyValue(UtilityService.GetDesc("qCurrencyPair", "aaDerSecurityPdf", "qStockCode", strstockCd, ""))
            cmbHedgeCurr.Text = GetParam(strstockCd, "*", 2).ToString
            ' The settled currency comes from the third stock code part, where Edit reads the
            ' SettCurrency column.
            cmbSettledCurr.Text = GetParam(strstockCd, "*", 3).ToString

            SetClientInfo(Me.DTGrid(0).Item("qFundCode"), strClientRegion, strClientType)
            txtClientRegion.Text = strClientRegion
            txtClientType.Text = strClientType

            ' The hedge tag key comes from the vaHedgeTagKey column, where Edit reads
            ' qEvtDeclareID.
            txtHedgeTagKey.Text = Me.DTGrid(0).Item("vaHedgeTagKey")
            txtValCode.Text = Me.DTGrid(0).Item("ValCode")
            txtOpenRefNo.Text = Me.DTGrid(0).Item("ContractNote")
            txtOpenRefNo.Visible = True
            lblOpenRefNo.Visible = True

            EnableCtrl(Me.objClose, True)

            ' The closing deal keeps the counterparty, pair and hedge currency of its holding.
            cmbFI.Enabled = False
            cmbCurrPair.Enabled = False
            cmbHedgeCurr.Enabled = False
            btnSave.Enabled = True

            bLoad = False

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the position of the deal loaded through Edit, on the reversal accounting date and
    ''' the reversal date.
    ''' </summary>
    Private Sub btnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverse.Click
        Try
            ' The four parts are joined with "*" in the order Edit splits them, so parts A, B, C
            ' and D give "A*B*C*D".
            Dim strStockCode As String = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue

            ' Cancel stops before the portfolio service is called, and nothing changes.
            If MsgBox(MYLanguage.Str_ConfirmReverse & txtMasterID.Text & "?", MsgBoxStyle.OkCancel, MYLanguage.Str_Confirmation) = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            ' The reversal is keyed on the master ID loaded by Edit. On success the screen resets;
            ' on failure the loaded deal stays for another attempt.
            If RadarPortFolioService.ReverseFWDEvent(txtMasterID.Text, dtpRevAccDate.DateTime, dtpRevDate.DateTime, strStockCode) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Reverse Currency Forward Event Done.",
                                                               MYLanguage.Str_Done, MessageBoxButtons.OK,
                                                               MessageBoxIcon.Information)
                Init()
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Reverse Currency Forward Event Failed.",
                                                               MYLanguage.Hdr_Error, MessageBoxButtons.OK,
                                                               MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Edit locks the valuation code of a closing deal. This frees the code of the loaded deal
    ''' (built again from its parts for an opening deal), and Update then sends it.
    ''' </summary>
    Private Sub btnChgValCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChgValCode.Click
        Try
            ' Acts only in update mode, which Edit sets; in new mode the button does nothing.
            If cmbTrnType.SelectedIndex = 1 Then
                txtValCode.Enabled = True
                chkValCode.Enabled = True
                Call SetValCode()
            End If
        Catch ex As Exception
            ' Errors follow the same presentation policy as the other handlers: rethrown only when
            ' the policy asks for it.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
