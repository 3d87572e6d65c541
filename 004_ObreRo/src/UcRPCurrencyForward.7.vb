' Saves currency forward order rows typed into the grid, and checks the grid before a save.
' SaveToFOTable works in two passes over GridView1. The first pass runs CheckEOD on every row and
' stops the save if any row fails. The second pass builds or updates one order row per fund and
' writes each row through RadarDerivativeService. The shared fields bNew, bOpen and bWSFlag and
' several form controls decide which values are stored. ValidateFWDEntry checks manual entry and
' ValidateFWDExcelEntry checks uploaded rows; each returns False at the first bad row and fills in
' a row-numbered message.
Imports DevExpress.XtraGrid.Views.Grid
Imports PelnoVik
Imports FendarenCommonLib
Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' v_sTrnCode is stored on every row as qTrnCode. "WO" takes the branch that zeroes amounts and
    ''' rates, and any other code takes the branch that fills them. After a successful save the grid
    ''' is cleared and Init runs, so the caller should not read the grid afterwards.
    ''' </summary>
    Private Sub SaveToFOTable(ByVal v_sTrnCode As String)
        Try

            Dim drNew As PelnoVik.RS_RadarDerivative.DsProDevFo.FoCurOrderTrnRow
            drNew = PlacementDT.NewFoCurOrderTrnRow()
            Dim dt As New DataTable
            Dim sSecCode As String
            Dim sCcy As String
            Dim iOp As Integer
            Dim sMsg As String = ""
            Dim lsExcelUploadError As Boolean = False
            Dim dSettledAmt As Double
            Dim dWSSettledAmt As Double
            Dim dTrnWSRefPrice As Decimal
            Dim dTrnRefPrice As Decimal
            Dim dTrnCloseRefPrice As Decimal

            ' Every row saved in this call shares one group ID: the one typed in, or a new "FWG"
            ' run number when the box is empty.
            Dim qGroupID As String = txtGroupID.Text
            If qGroupID = "" Then qGroupID = FendarenServices.UtilityService.GetFendarenRunNo("FWG")

            ' With no rows the method only shows the no-record message, and nothing is saved.
            If GridView1.RowCount > 0 Then
                With GridView1
                    For i = 0 To (.RowCount - 1)
                        ' The security code joins four form values with "*", so inputs A, B, C and
                        ' D give "A*B*C*D". Every row gets the same code because only form
                        ' controls feed it.
                        sSecCode = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue

                        ' CheckEOD gets the 1-based row number, so grid row 0 is reported as row
                        ' 1. A non-empty return means failure, and the message returned in sMsg
                        ' goes to the upload error list.
                        If CheckEOD(i + 1, .GetRowCellValue(i, "qFundCode"), sSecCode, sMsg) <> "" Then
                            Me.ListBoxExcelUpload.Items.Add(sMsg)
                            lsExcelUploadError = True
                        End If
                    Next

                    ' If any row failed, nothing is written at all, so the save is all-or-nothing
                    ' at this stage.
                    If lsExcelUploadError Then
                        grpUploadErrorList.Visible = True
                        MessageBox.Show(MYLanguage.Str_PlsChkErr, MYLanguage.Str_Error)
                        Exit Sub
                    End If

                    For i = 0 To (.RowCount - 1)
                        ' Rows with a blank or whitespace-only fund code are skipped without a
                        ' message.
                        If Trim(CType(GridView1.GetRowCellValue(i, "qFundCode"), String)) <> "" Then
                            PlacementDT = New PelnoVik.RS_RadarDerivative.DsProDevFo.FoCurOrderTrnDataTable
                            ' The lookup by the row's qCurTrnID decides between insert and update.
                            ' An empty result means a new row with a fresh "FWD" run number as its
                            ' ID.
                            PlacementDT = FendarenServices.RadarDerivativeService.GetFoCurOrdTrnByCurOrdID(GridView1.GetRowCellValue(i, "qCurTrnID"))

                            If PlacementDT.Rows.Count = 0 Then
                                drNew = PlacementDT.NewFoCurOrderTrnRow
                                drNew.qCurTrnID = FendarenServices.UtilityService.GetFendarenRunNo("FWD")
                                drNew.OrderKeyInDate = ClassCommonLib.ConvertStrToDate("1-jan-3000")
                                drNew.OrderKeyInBy = ""
                                bNew = True
                            Else
                                ' When a record exists, the first returned row is edited in place,
                                ' and the update below saves that edit.
                                drNew = PlacementDT(0)
                                bNew = False
                            End If

                            sSecCode = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue

                            ' Only new rows with all three currency fields filled reach
                            ' CheckSecCodeExist. iOp is 1 when the hedge currency matches the part
                            ' of the pair that GetParam returns at position 1, and -1 otherwise.
                            ' For example, a pair "X/Y" with hedge currency equal to that part
                            ' gives 1.
                            If txtCurr1.Text <> "" And txtCurr2.Text <> "" And txtCshCP.Text <> "" And bNew Then
                                sCcy = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString

                                If cmbHedgeCurr.Text = sCcy Then
                                    iOp = 1
                                Else
                                    iOp = -1
                                End If
                                CheckSecCodeExist(sSecCode, cmbSettledCurr.EditValue, iOp)
                            End If

                            ' Both branches link the row to qMasterID. When bOpen is False the
                            ' face value is stored negated, so 1,000,000 in the grid is saved as
                            ' -1,000,000.
                            If bOpen Then
                                drNew.qCurTrnCloseID = GridView1.GetRowCellValue(i, "qMasterID")

                                drNew.DEV_FaceValue = GridView1.GetRowCellValue(i, "DEV_FaceValue")

                            Else
                                drNew.qCurTrnCloseID = GridView1.GetRowCellValue(i, "qMasterID")
                                drNew.DEV_FaceValue = GridView1.GetRowCellValue(i, "DEV_FaceValue") * -1

                            End If

                            drNew.qGroupID = qGroupID
                            drNew.qInstructionID = ""
                            drNew.qTrnCode = v_sTrnCode
                            drNew.qFundCode = GridView1.GetRowCellValue(i, "qFundCode")

                            drNew.qProductType = "FWD"
                            ' The picker dates are assigned from their display text, which relies
                            ' on implicit string-to-date conversion.
                            drNew.TradeDate = dtpTradeDate.Text
                            drNew.SettleDate = dtpSpotDate.Text
                            drNew.FixingDate = dtpFixingDate.Text
                            drNew.DEV_MaturityDate = dtpMaturityDate.Text

                            drNew.CurrencyPair = cmbCurrPair.Text
                            drNew.DEV_HedgeCurr = cmbHedgeCurr.Text
                            drNew.SettledCurr = cmbSettledCurr.Text

                            ' For WO, the retail price comes from the grid row when bWSFlag is
                            ' set, and the WS price comes from the list WS control. Without the
                            ' flag, both prices come from the list reference control. Settlement
                            ' amounts, rates and profit are all zero here.
                            If v_sTrnCode = "WO" Then 'WO
                                If bWSFlag = True Then
                                    dTrnRefPrice = GridView1.GetRowCellValue(i, "fRefPrice")
                                    dTrnWSRefPrice = CalcListWSPrice.Value
                                Else
                                    dTrnRefPrice = CalcListRefPrice.Value
                                    dTrnWSRefPrice = dTrnRefPrice
                                End If
                                drNew.CloseRefPrice = 0
                                drNew.BuyWSAmt = 0
                                drNew.BuyRetailAmt = 0
                                drNew.ExchgRateWS = 0
                                drNew.ExchgRateRetail = 0
                                drNew.WSProfit = 0

                            Else
                                ' With bWSFlag, WS profit and the retail settled amount come from
                                ' the row. The WS amount comes from CalcSettleAmt, and the close
                                ' price equals the row's fRefPrice. Without the flag, WS profit is
                                ' 0, both amounts equal the row's SettledAmt, and the close price
                                ' comes from CalcCloseRefPrice.
                                If bWSFlag = True Then 'WC
                                    drNew.WSProfit = GridView1.GetRowCellValue(i, "WSProfit")
                                    dSettledAmt = GridView1.GetRowCellValue(i, "SettledAmt")
                                    dWSSettledAmt = CalcSettleAmt.Value
                                    dTrnWSRefPrice = CalcListWSPrice.Value
                                    dTrnRefPrice = GridView1.GetRowCellValue(i, "fRefPrice")
                                    dTrnCloseRefPrice = GridView1.GetRowCellValue(i, "fRefPrice")
                                Else 'WC
                                    drNew.WSProfit = 0
                                    dSettledAmt = GridView1.GetRowCellValue(i, "SettledAmt")
                                    dWSSettledAmt = dSettledAmt
                                    dTrnRefPrice = CalcListRefPrice.Value
                                    dTrnWSRefPrice = dTrnRefPrice
                                    dTrnCloseRefPrice = CalcCloseRefPrice.Value

                                End If

                                drNew.BuyWSAmt = dWSSettledAmt
                                drNew.BuyRetailAmt = dSettledAmt
                                ' WS and retail exchange rates are both taken from the same bank
                                ' rate control.
                                drNew.ExchgRateWS = CalcExRateBnk.EditValue
                                drNew.ExchgRateRetail = CalcExRateBnk.EditValue

                            End If

                            drNew.OrderBuyRetailAmt = 0
                            drNew.DEV_ForwardPointBank = 0
                            drNew.DEV_ForwardPointClient = 0
                            drNew.RefPriceWS = dTrnWSRefPrice
                            drNew.RefPriceRetail = dTrnRefPrice
                            drNew.CloseRefPrice = dTrnCloseRefPrice
                            drNew.LastDonePrice = 0
                            drNew.qCPCode = cmbFI.Text
                            drNew.qStockCode = sSecCode
                            drNew.Uploaded = "F"
                            drNew.ErrDesc = ""
                            drNew.Remarks = (GridView1.GetRowCellValue(i, "Remarks")).ToString
                            drNew.qRepresentativeID = (GridView1.GetRowCellValue(i, "qRepresentativeID")).ToString

                            drNew.TreasuryDealer = txtTreasuryDealer.Text
                            drNew.Email_Status = ""
                            drNew.vaHedgeTagKey = txtHedgeTagKey.Text
                            drNew.ValCode = txtValCode.Text
                            drNew.ReferenceNo = txtRefNo.Text

                            ' Dealer and general key-in stamps get the same system time and
                            ' current user. They are written on updates too, so they show the last
                            ' save.
                            drNew.DealerKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            drNew.DealerKeyInBy = SecurityManager.CurrentUser.U_ID
                            drNew.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            drNew.KeyInBy = SecurityManager.CurrentUser.U_ID

                            ' Only new rows are added to the table. An existing row is already in
                            ' the table, so adding it again would duplicate it.
                            If bNew = True Then
                                PlacementDT.AddFoCurOrderTrnRow(drNew)
                            End If
                            ' The table is sent to the service once per grid row, so rows saved
                            ' before a later exception stay saved.
                            FendarenServices.RadarDerivativeService.UpdateFoCurOrdTrn(PlacementDT)

                        End If

                    Next
                    MessageBox.Show(MYLanguage.Str_RecordSaved, MYLanguage.Str_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End With
                ' Clearing the grid source and calling Init happen only after every row has been
                ' saved.
                GridControl1.DataSource.Clear()
                Init()
            Else
                MessageBox.Show(MYLanguage.Str_NoRecord, MYLanguage.Stt_NotDone, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' The exception goes to the Enterprise Library "PresentationPolicy", and it is
            ' rethrown only when the policy asks for that.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when every row passes, and stops at the first failure. r_sErrMsg then reads
    ''' "Row n - " plus the localized reason, with n 1-based, so grid row 2 is "Row 3".
    ''' </summary>
    Private Function ValidateFWDEntry(Optional ByRef r_sErrMsg As String = "") As Boolean
        Try
            ValidateFWDEntry = True

            With GridView1
                For i = 0 To .RowCount - 1

                    ' Checks run in a fixed order: fund code, face value, veto, and then the
                    ' reference price only when bWSFlag is set. A row that fails more than one
                    ' check reports only the first.
                    If .GetRowCellValue(i, "qFundCode") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - " & MYLanguage.Str_InvalidFndCode
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "DEV_FaceValue") = 0 Then
                        r_sErrMsg = "Row " & (i + 1) & " - " & MYLanguage.Str_InvalidFV
                        GoTo error_exit
                    End If

                    ' A row passes only when its Veto cell is True.
                    If .GetRowCellValue(i, "Veto") = False Then
                        r_sErrMsg = "Row " & (i + 1) & " - " & MYLanguage.Str_VetoFailed
                        GoTo error_exit
                    End If

                    If bWSFlag Then
                        If .GetRowCellValue(i, "fRefPrice") = 0 Then
                            r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_ClientFwdRefPrice
                            GoTo error_exit
                        End If
                    End If

                Next
            End With
            ' Exit Function skips the error_exit label, so a clean run keeps the True set at the
            ' start.
            Exit Function

error_exit:
            ValidateFWDEntry = False

        Catch ex As Exception
            ' An exception during checking counts as a failed check, even when the policy does not
            ' rethrow it.
            ValidateFWDEntry = False
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Function

    ''' <summary>
    ''' Checks uploaded rows column by column, in a fixed order, and the first missing or zero value
    ''' stops the check. The message names the column through the localized column captions and uses
    ''' 1-based row numbers, as in ValidateFWDEntry.
    ''' </summary>
    Private Function ValidateFWDExcelEntry(Optional ByRef r_sErrMsg As String = "") As Boolean
        Try
            ValidateFWDExcelEntry = True
            With GridView1
                For i = 0 To .RowCount - 1

                    ' All four dates only need to be present; their values and order are not
                    ' compared.
                    If IsDBNull(.GetRowCellValue(i, "TradeDate")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_TradeDate
                        GoTo error_exit
                    End If

                    If IsDBNull(.GetRowCellValue(i, "SettleDate")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_SettlementDate
                        GoTo error_exit
                    End If

                    If IsDBNull(.GetRowCellValue(i, "MaturityDate")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_MaturityDate
                        GoTo error_exit
                    End If

                    If IsDBNull(.GetRowCellValue(i, "FixingDate")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FixingDate
                        GoTo error_exit
                    End If

                    ' Text columns fail when their value equals the empty string.
                    If .GetRowCellValue(i, "qTrnCode") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_TranCode
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "qCPCode") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_CounterParty
                        GoTo error_exit
                    End If
                    If .GetRowCellValue(i, "CurrencyPair") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_CurrencyPair
                        GoTo error_exit
                    End If
                    If .GetRowCellValue(i, "HedgeCurrency") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_HedgeCurrency
                        GoTo error_exit
                    End If
                    If .GetRowCellValue(i, "SettledCurrency") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_SettleCurrency
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "qFundCode") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FundCode
                        GoTo error_exit
                    End If

                    ' The DBNull check comes before the zero check, so a missing price gets its
                    ' own message rather than reaching the numeric comparison.
                    If IsDBNull(.GetRowCellValue(i, "fRefPrice")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_ClientFwdRefPrice
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "fRefPrice") = 0 Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_ClientFwdRefPrice
                        GoTo error_exit
                    End If

                    ' A missing forward price fails every row, but a zero forward price fails only
                    ' WC rows.
                    If IsDBNull(.GetRowCellValue(i, "ForwardPrice")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FwdPrice
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "qTrnCode") = "WC" Then
                        If .GetRowCellValue(i, "ForwardPrice") = 0 Then
                            r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FwdPrice
                            GoTo error_exit
                        End If
                    End If

                    ' As with the reference price, a null face value is caught before the zero
                    ' test.
                    If IsDBNull(.GetRowCellValue(i, "DEV_FaceValue")) Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FaceValue
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "DEV_FaceValue") = 0 Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_FaceValue
                        GoTo error_exit
                    End If

                    If .GetRowCellValue(i, "qStockCode") = "" Then
                        r_sErrMsg = "Row " & (i + 1) & " - Invalid " & MYLanguage.Col_StockCode
                        GoTo error_exit
                    End If

                    ' The veto check comes last, so a vetoed row with any other bad field reports
                    ' that field instead.
                    If .GetRowCellValue(i, "Veto") = False Then
                        r_sErrMsg = "Row " & (i + 1) & " - " & MYLanguage.Str_VetoFailed
                        GoTo error_exit
                    End If

                Next
            End With
            ' Reaching this line means every row passed, and the function returns True.
            Exit Function
error_exit:
            ValidateFWDExcelEntry = False

        Catch ex As Exception
            ' Any exception while reading cells makes the upload check fail.
            ValidateFWDExcelEntry = False
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Function

End Class
