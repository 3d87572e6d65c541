' Holds the setup and calculation logic of a forward-deal entry screen. Init resets every header
' control and rebinds GridView1 to DTCFDeal, choosing one of two layouts from bWSFlag. Focus-loss
' handlers on the bank rate fields then fill each row's SettledAmt (and WSProfit when bWSFlag is
' set), and a maturity change moves the fixing date. Helpers create a missing security record,
' total face values, and validate closing rows against stored holdings. ListBoxExcelUpload is
' shared: Init clears it, and CheckHoldingLeft both adds to it and fails whenever it holds any
' item.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.FendarenServices
Imports FendarenCommonLib

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Puts the screen into new-deal state and applies one of two layouts depending on bWSFlag. It
    ''' reloads the four lookup combos and leaves the grid with a single blank row. Any exception
    ''' goes to the "PresentationPolicy" handler and is rethrown only when that policy asks for it.
    ''' </summary>
    Sub Init()

        Try
            bNew = True
            bOpen = True
            ' The flags are set before any control is touched, so code that reads them while the
            ' resets below raise change events sees the new-deal state.
            bLoad = False

            dtpTradeDate.DateTime = dtBoBizDate
            dtpSpotDate.DateTime = dtBoBizDate

            ' If this changes the maturity date, dtpMaturityDate_EditValueChanged sets the fixing
            ' date two work days earlier. The next line then overwrites it, so after Init the
            ' fixing date equals dtNextBizDate.
            dtpMaturityDate.DateTime = dtNextBizDate
            dtpFixingDate.DateTime = dtNextBizDate

            ' Clearing cmbFI raises cmbFI_EditValueChanged, which blanks txtCshCP and calls
            ' SetValCode.
            cmbFI.EditValue = ""
            cmbFI.Text = ""
            cmbCurrPair.EditValue = ""
            cmbCurrPair.Text = ""
            cmbHedgeCurr.EditValue = ""
            cmbHedgeCurr.Text = ""
            cmbSettledCurr.EditValue = ""
            cmbSettledCurr.Text = ""

            CalcFwdPointBnk.Value = 0
            CalcExRateBnk.Value = 0
            CalcListRefPrice.Value = 0
            CalcCloseRefPrice.Value = 0
            CalcListWSPrice.Value = 0
            CalcTotalAmt.Value = 0
            CalcSettleAmt.Value = 0

            ' This matches the "DCF" literal that both security-creation helpers below pass to
            ' AutoCreateSecurity.
            txtCurr.Text = "DCF"

            txtCurr1.Text = ""
            txtCurr2.Text = ""
            txtCshCP.Text = ""
            txtGroupID.Text = ""

            txtTreasuryDealer.Text = ""

            gcReferencePrice.Visible = True
            pcFwdPt.Visible = False
            pcExRate.Visible = False
            pcSettledAmt.Visible = False
            lblText.Visible = True
            cmbFI.Enabled = True
            cmbCurrPair.Enabled = True
            cmbHedgeCurr.Enabled = True

            txtHedgeTagKey.Enabled = True
            txtValCode.Enabled = True
            chkValCode.Enabled = True
            txtRefNo.Enabled = True

            bExcel = False
            bExcelCurrPair = False

            ClearExcelImportScreen()
            grpUploadErrorList.Visible = False

            gcOrderInfo.Enabled = True
            pcRelatedInfo.Enabled = True

            txtTotalRow.ForeColor = Color.BlueViolet
            txtTotalRow.Font = New Font(txtTotalRow.Font, FontStyle.Bold)
            lblTotalRow.ForeColor = Color.DarkViolet
            lblTotalRow.Font = New Font(lblTotalRow.Font, FontStyle.Bold)

            txtTrnCode.Text = "FWD Open"
            txtHedgeTagKey.Text = ""
            txtRefNo.Text = ""
            txtValCode.Text = ""
            chkValCode.Checked = False

            ' SettledAmt stays hidden until a rate is entered; CalcFwdPointBnk_EditValueChanged is
            ' what fills it.
            GridView1.Columns("SettledAmt").Visible = False
            GridView1.Columns("VetoErr").Visible = True

            ' With bWSFlag set, import is hidden, the dealer panel and total face value are shown,
            ' and per-row fRefPrice becomes editable. Otherwise the list reference price is the
            ' editable header input and the close reference price is read-only.
            If bWSFlag Then
                btnImport.Visible = False
                lblTotalFV.Visible = True
                CalcTotalAmt.Visible = True
                pcTreasuryDealer.Visible = True
                pcListWSPrice.Visible = True
                CalcListWSPrice.Properties.ReadOnly = False
                CalcListWSPrice.BackColor = Color.LightGoldenrodYellow
                pcListRefPrice.Visible = False

                GridView1.Columns("qRepresentativeID").Visible = True
                GridView1.Columns("ClientRegion").Visible = True
                GridView1.Columns("ClientType").Visible = True
                GridView1.Columns("fRefPrice").Visible = True
                GridView1.Columns("fRefPrice").OptionsColumn.ReadOnly = False
                GridView1.Columns("fRefPrice").AppearanceCell.BackColor = Color.White

            Else
                btnImport.Visible = True
                lblTotalFV.Visible = False
                CalcTotalAmt.Visible = False
                pcTreasuryDealer.Visible = False
                pcListWSPrice.Visible = False
                pcListRefPrice.Visible = True
                CalcListRefPrice.Properties.ReadOnly = False
                CalcListRefPrice.BackColor = Color.LightGoldenrodYellow
                CalcCloseRefPrice.Properties.ReadOnly = True
                CalcCloseRefPrice.BackColor = Color.White
                pcListRefPrice.Location = New Point(12, 26)

                GridView1.Columns("qRepresentativeID").Visible = False
                GridView1.Columns("ClientRegion").Visible = False
                GridView1.Columns("ClientType").Visible = False
                GridView1.Columns("fRefPrice").Visible = False
                GridView1.Columns("CloseRefPrice").Visible = False
            End If

            ' WSProfit is hidden in both layouts, even though the rate handler writes it when
            ' bWSFlag is set.
            GridView1.Columns("WSProfit").Visible = False

            btnList.Enabled = True
            btnListHolding.Enabled = True

            LoadCMB(cmbRepresentative, Nothing)
            LoadCMB(cmbFundCode, Nothing)
            LoadCMB(cmbCounterParty, Nothing)
            LoadCMB(cmbCurrencyPair, Nothing)

            ' Setting DataSource to Nothing first forces a rebind even when DTCFDeal was already
            ' the source. Clearing the table and adding one row then leaves exactly one blank
            ' entry row.
            GridControl1.DataSource = Nothing
            GridControl1.DataSource = DTCFDeal
            DTCFDeal.Clear()
            AddNewGridRow()

            GridView1.BestFitColumns()

            dtpTradeDate.Focus()

            ArrangeColumnOrder()

            RemoveControlError()

            ListBoxExcelUpload.Items.Clear()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Copies the chosen FI code into txtCshCP, which CheckSecCodeExist uses in the security
    ''' description. A Nothing value changes nothing; an empty string clears txtCshCP. SetValCode
    ''' runs in both non-Nothing cases.
    ''' </summary>
    Private Sub cmbFI_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFI.EditValueChanged

        Try
            If cmbFI.EditValue IsNot Nothing Then
                If cmbFI.EditValue <> "" Then
                    txtCshCP.EditValue = cmbFI.EditValue
                Else
                    txtCshCP.EditValue = ""
                End If

                SetValCode()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Although named for EditValueChanged, this runs on LostFocus of three calculators, and only
    ''' leaving CalcExRateBnk or CalcCloseRefPrice does any work. It needs both the currency pair
    ''' and the hedge currency, otherwise focus returns to cmbCurrPair. Nothing is computed while
    ''' CalcExRateBnk is zero, and rows with zero DEV_FaceValue are skipped.
    ''' </summary>
    Private Sub CalcFwdPointBnk_EditValueChanged(sender As Object, e As EventArgs) Handles CalcFwdPointBnk.LostFocus, CalcExRateBnk.LostFocus, CalcCloseRefPrice.LostFocus
        Try
            Dim fretValue As Double = 0
            Dim sCurr As String
            Dim dSettledAmt As Double = 0
            Dim dWSProfit As Double = 0
            Dim cSettleRate As Decimal = 0
            Dim cWSRate As Decimal = 0

            ' sender is late-bound, so Name and Value are resolved on whichever calculator raised
            ' the event.
            If sender.name = "CalcExRateBnk" Or sender.name = "CalcCloseRefPrice" Then
                If cmbCurrPair.Text <> "" And cmbHedgeCurr.Text <> "" Then

                    ' sCurr is the element of the "/"-split pair that GetParam returns for index
                    ' 1. When the hedge currency equals it, rates are used as entered; otherwise
                    ' they are inverted with 1 / rate.
                    sCurr = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString()

                    If CalcExRateBnk.Value <> 0 Then
                        If bWSFlag Then
                            For i As Integer = 0 To Me.GridView1.RowCount - 1
                                With Me.GridView1
                                    If .GetRowCellValue(i, "DEV_FaceValue") <> 0 Then
                                        If cmbHedgeCurr.Text = sCurr Then
                                            ' The rate is the row's client forward point plus the
                                            ' value of the calculator that lost focus, rounded to
                                            ' 8 places. Example: 0.002 + 1.35 = 1.352; with
                                            ' fRefPrice 1.34 and face 1,000,000 the row gets
                                            ' (1.352 − 1.34) × 1,000,000 = 12,000 before
                                            ' CurrencyRound.
                                            cSettleRate = Math.Round(.GetRowCellValue(i, "DEV_ForwardPointClient") + sender.Value, 8, MidpointRounding.AwayFromZero)
                                            fretValue = UtilityService.CurrencyRound((cSettleRate - .GetRowCellValue(i, "fRefPrice")) * .GetRowCellValue(i, "DEV_FaceValue"), cmbSettledCurr.EditValue)
                                            cWSRate = Math.Round(CalcFwdPointBnk.Value + sender.Value, 8, MidpointRounding.AwayFromZero)
                                            ' The bank-side amount uses header values only:
                                            ' (CalcFwdPointBnk + entered rate − CalcListWSPrice) ×
                                            ' CalcTotalAmt. It is therefore the same on every row.
                                            dSettledAmt = UtilityService.CurrencyRound((cWSRate - CalcListWSPrice.Value) * CalcTotalAmt.Value, cmbSettledCurr.EditValue)
                                        Else
                                            ' Inverted form: an entered 1.25 contributes 1 / 1.25
                                            ' = 0.8, added to the client forward point without
                                            ' rounding.
                                            cSettleRate = .GetRowCellValue(i, "DEV_ForwardPointClient") + (1 / sender.Value)
                                            fretValue = UtilityService.CurrencyRound((cSettleRate - (1 / .GetRowCellValue(i, "fRefPrice"))) * .GetRowCellValue(i, "DEV_FaceValue"), cmbSettledCurr.EditValue)
                                            cWSRate = CalcFwdPointBnk.Value + (1 / sender.Value)
                                            ' A zero list price skips the division, and
                                            ' dSettledAmt keeps its last value, which is 0 until a
                                            ' row sets it.
                                            If CalcListWSPrice.Value <> 0 Then
                                                dSettledAmt = UtilityService.CurrencyRound((cWSRate - (1 / CalcListWSPrice.Value)) * CalcTotalAmt.Value, cmbSettledCurr.EditValue)
                                            End If
                                        End If

                                        .SetRowCellValue(i, "SettledAmt", fretValue)
                                        ' The profit is (fRefPrice − CalcListWSPrice) × face
                                        ' value, computed the same way whichever currency is
                                        ' hedged.
                                        dWSProfit = UtilityService.CurrencyRound((.GetRowCellValue(i, "fRefPrice") - CalcListWSPrice.Value) * .GetRowCellValue(i, "DEV_FaceValue"), cmbSettledCurr.EditValue)
                                        .SetRowCellValue(i, "WSProfit", dWSProfit)
                                        ' This is assigned inside the loop, so the header shows
                                        ' the value computed for the last row with non-zero face
                                        ' value.
                                        CalcSettleAmt.Value = dSettledAmt
                                    End If
                                End With
                            Next
                        Else
                            ' Without bWSFlag every rate comes from the header calculators, so all
                            ' rows share one rate difference scaled by their own face value.
                            ' Example: 0.003 + 1.30 = 1.303 against close 1.31 gives −0.007 ×
                            ' 500,000 = −3,500.
                            For i As Integer = 0 To Me.GridView1.RowCount - 1
                                With Me.GridView1
                                    If .GetRowCellValue(i, "DEV_FaceValue") <> 0 Then

                                        If cmbHedgeCurr.Text = sCurr Then
                                            cSettleRate = Math.Round(CalcFwdPointBnk.Value + CalcExRateBnk.Value, 8, MidpointRounding.AwayFromZero)
                                            fretValue = UtilityService.CurrencyRound((cSettleRate - CalcCloseRefPrice.Value) * .GetRowCellValue(i, "DEV_FaceValue"), cmbSettledCurr.EditValue)
                                        Else
                                            cSettleRate = CalcFwdPointBnk.Value + (1 / CalcExRateBnk.Value)
                                            ' When CalcCloseRefPrice is zero the division is
                                            ' skipped. fretValue then keeps whatever it last held,
                                            ' which is 0 if no earlier row set it.
                                            If CalcCloseRefPrice.Value <> 0 Then
                                                fretValue = UtilityService.CurrencyRound((cSettleRate - (1 / CalcCloseRefPrice.Value)) * .GetRowCellValue(i, "DEV_FaceValue"), cmbSettledCurr.EditValue)
                                            End If
                                        End If
                                        .SetRowCellValue(i, "SettledAmt", fretValue)
                                    End If
                                End With
                            Next
                        End If

                    End If
                Else
                    cmbCurrPair.Focus()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    Private Sub dtpTradeDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpTradeDate.EditValueChanged

    End Sub

    ''' <summary>
    ''' Non-date values are ignored. A valid maturity moves the fixing date two work days back on
    ''' the sGlobalCountryCode calendar via GetWorkDay, then refreshes the value code.
    ''' </summary>
    Private Sub dtpMaturityDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpMaturityDate.EditValueChanged
        Try
            If IsDate(dtpMaturityDate.EditValue) Then
                dtpFixingDate.EditValue = UtilityService.GetWorkDay(CDate(dtpMaturityDate.EditValue), -2, sGlobalCountryCode)
                SetValCode()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Creates a security record only when CheckRecExist finds no qDerLink entry for the stock code
    ''' in aaDerSecurityPdf. The description, counterparty and currencies are read from the screen,
    ''' and bCycle2nd is mapped to 1 or 0. A failed creation is reported only through the message
    ''' box, since the sub returns nothing.
    ''' </summary>
    Private Sub CheckSecCodeExist(ByVal sStockCode As String, ByVal sSettledCurr As String, ByVal iCalMethod As Integer)
        Dim iCycle2nd As Integer = 0
        If Not UtilityService.CheckRecExist("qDerLink", sStockCode, "aaDerSecurityPdf", "") Then

            If bCycle2nd Then
                iCycle2nd = 1
            End If

            If Not UtilityService.AutoCreateSecurity(sStockCode, sStockCode, "Currency Forward " & txtCurr1.Text & txtCurr2.Text & " With Bank " & txtCshCP.Text, "FWD", "DEV", cmbFI.Text, sSettledCurr, "310", "DEV", "DCF", iCycle2nd, True, sSettledCurr, cmbHedgeCurr.Text, iCalMethod, cmbCurrPair.Text) Then
                System.Windows.Forms.MessageBox.Show(strFailCreateStockSecurity, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as CheckSecCodeExist but takes every value from parameters, so it can run for
    ''' rows that are not on the screen. sCP serves as both the counterparty and the bank name in
    ''' the description.
    ''' </summary>
    Private Sub CheckExcelSecCodeExist(ByVal sStockCode As String, ByVal sHedgeCurr As String, ByVal sSettledCurr As String, ByVal sCurrencyPair As String, ByVal sCP As String, ByVal iCalMethod As Integer)
        Dim iCycle2nd As Integer = 0
        If Not UtilityService.CheckRecExist("qDerLink", sStockCode, "aaDerSecurityPdf", "") Then

            If bCycle2nd Then
                iCycle2nd = 1
            End If

            If Not UtilityService.AutoCreateSecurity(sStockCode, sStockCode, "Currency Forward " & sHedgeCurr & sSettledCurr & " With Bank " & sCP, "FWD", "DEV", sCP, sSettledCurr, "310", "DEV", "DCF", iCycle2nd, True, sSettledCurr, sHedgeCurr, iCalMethod, sCurrencyPair) Then
                System.Windows.Forms.MessageBox.Show(strFailCreateStockSecurity, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
    End Sub

    Private Sub Thousand_Separator(sender As Object, e As EventArgs) Handles cmbFI.Click, dtpTradeDate.Click, dtpSpotDate.Click, MyBase.Load, PanelControl1.Click, gcOrderInfo.Click, GcCcyFwd.Click

    End Sub

    ''' <summary>
    ''' Reads the fund's ClientRegion and ClientType from its FUND report attributes and returns
    ''' them through the ByRef arguments. A result of "0" is turned into an empty string.
    ''' </summary>
    Private Sub SetClientInfo(ByVal v_sFundCode As String, ByRef r_sClientRegion As String, ByRef r_sClientType As String)
        r_sClientRegion = UtilityService.GetDesc("Value", "aaDORDAVIORptAttributeCalsavo", "qFundCode", v_sFundCode, " AND qRptAttGrp = 'FUND' AND Attribute = 'ClientRegion'")
        r_sClientType = UtilityService.GetDesc("Value", "aaDORDAVIORptAttributeCalsavo", "qFundCode", v_sFundCode, " AND qRptAttGrp = 'FUND' AND Attribute = 'ClientType'")
        If r_sClientRegion = "0" Then
            r_sClientRegion = ""
        End If
        If r_sClientType = "0" Then
            r_sClientType = ""
        End If
    End Sub

    ''' <summary>
    ''' Adds up DEV_FaceValue over the typed rows. An empty table gives 0, and signed values net
    ''' off: 1,000 and −400 give 600.
    ''' </summary>
    Private Function GetTotalAmt(ByVal DT As RS_RadarDerivative.DsProDevFo.FoCurOrderTrnDataTable) As Double
        Dim fretVal As Double = 0
        For i As Integer = 0 To DT.Rows.Count - 1
            fretVal += Convert.ToDouble(DT(i).DEV_FaceValue)
        Next

        Return (fretVal)
    End Function

    ''' <summary>
    ''' Same sum for an untyped DataTable, using late-bound addition of each row's DEV_FaceValue
    ''' item.
    ''' </summary>
    Private Function GetTotalAmtHolding(ByVal DT As DataTable) As Double
        Dim fretVal As Double = 0

        fretVal = 0
        For i As Integer = 0 To DT.Rows.Count - 1
            fretVal = fretVal + DT.Rows(i).Item("DEV_FaceValue")
        Next

        Return (fretVal)
    End Function

    ''' <summary>
    ''' Counts GridView1 rows one by one, so the result equals GridView1.RowCount.
    ''' </summary>
    Private Function GetTotalRow() As Integer
        Dim iTotalRow As Integer

        For i As Integer = 0 To Me.GridView1.RowCount - 1
            iTotalRow += 1
        Next

        Return iTotalRow
    End Function

    ''' <summary>
    ''' Checks closing rows against stored holdings in two passes over GridView1. It returns False
    ''' with r_ErrMsg set when ListBoxExcelUpload holds any item. That includes items added before
    ''' this call, because the list is not cleared here.
    ''' </summary>
    Private Function CheckHoldingLeft(ByRef r_ErrMsg As String) As Boolean
        Try
            Dim fretValue As Double = 0
            Dim sErr As String = ""
            Dim lastFV As Double = 0

            ' Pass one sums WC face values over consecutive rows sharing a qMasterID and writes
            ' the total only on the last row of each run. Rows must therefore be grouped by master
            ' ID. Example: A −300, A −200, B −100 gives HoldingLeft 0, −500, −100.
            For i As Integer = 0 To Me.GridView1.RowCount - 1
                With Me.GridView1
                    If .GetRowCellValue(i, "qTrnCode") = "WC" Then
                        If .GetRowCellValue(i, "qMasterID") = .GetRowCellValue(i + 1, "qMasterID") Then
                            lastFV = lastFV + .GetRowCellValue(i, "DEV_FaceValue")
                            .SetRowCellValue(i, "HoldingLeft", 0)
                        Else
                            lastFV = lastFV + .GetRowCellValue(i, "DEV_FaceValue")
                            .SetRowCellValue(i, "HoldingLeft", lastFV)
                            lastFV = 0
                        End If
                    Else
                        .SetRowCellValue(i, "HoldingLeft", 0)
                    End If
                End With
            Next

            ' Pass two loads the stored holding for each row with a non-zero HoldingLeft. An empty
            ' result is reported as already closed.
            For i As Integer = 0 To Me.GridView1.RowCount - 1
                With Me.GridView1
                    If .GetRowCellValue(i, "HoldingLeft") <> 0 Then
                        DTHolding = RadarPortFolioService.LoadFWDHoldingbyFundNStock(.GetRowCellValue(i, "qFundCode"), .GetRowCellValue(i, "qStockCode"), .GetRowCellValue(i, "qMasterID"))

                        If DTHolding.Rows.Count > 0 Then
                            fretValue = DTHolding(0).Item("UnitFaceValue")

                            If fretValue < 0 Then
                                fretValue = Math.Abs(fretValue)
                            End If

                            Dim iHoldingLeft As Double
                            If .GetRowCellValue(i, "HoldingLeft") < 0 Then
                                iHoldingLeft = Math.Abs(CDbl(.GetRowCellValue(i, "HoldingLeft")))
                            Else
                                iHoldingLeft = .GetRowCellValue(i, "HoldingLeft")
                            End If

                            ' Both sides are compared as absolute values. Example: HoldingLeft
                            ' −500 against a UnitFaceValue of 400 gives 500 > 400, which is listed
                            ' as an error.
                            If iHoldingLeft > fretValue Then
                                sErr = "Invalid Closing Holding For qMasterID = " & .GetRowCellValue(i, "qMasterID")
                                ListBoxExcelUpload.Items.Add(sErr)
                            End If
                        Else
                            sErr = "This qMasterID = " & .GetRowCellValue(i, "qMasterID") & " was closed."
                            ListBoxExcelUpload.Items.Add(sErr)
                        End If
                    End If
                End With
            Next

            If ListBoxExcelUpload.ItemCount > 0 Then
                r_ErrMsg = "Invalid Closing Holding Face Value For qMasterID Listed in 'Error'"
                Return False
            End If

            Return True
        Catch ex As Exception
            ' If the policy does not rethrow, the function ends without a Return and yields False,
            ' leaving r_ErrMsg unchanged.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function


End Class
