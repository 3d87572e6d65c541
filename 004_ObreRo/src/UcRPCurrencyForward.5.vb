' Recalculates grid rows for a currency forward entry screen as cells are edited, and keeps the
' shared currency dropdown in step with the focused row. The CellValueChanged handler recounts the
' total rows on every edit and runs veto checks when a fund code changes. It also derives settled
' amounts and wholesale profit from the face value using rates held in form controls. In Excel
' mode (bExcel) it cascades a currency pair into hedge currency, settled currency and stock code,
' and computes settled amounts for WC rows from each row's own prices. The flags bExcel,
' bExcelCurrPair, bCalculate and bWSFlag, and the riCurrencyPair item used by both currency
' columns, are shared with the rest of the class, and SetRowCellValue re-raises CellValueChanged,
' so one edit can trigger several branches in turn.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports System.Runtime.Remoting
Imports Microsoft.Practices.EnterpriseLibrary.Common
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.FendarenServices
Imports FendarenCommonLib

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Grid Events"
    ''' <summary>
    ''' Handles an edit in any column, and every branch keys on e.Column.FieldName. Values written
    ''' back with SetRowCellValue fire this handler again for the written column, so setting
    ''' HedgeCurrency reaches the HedgeCurrency branch and setting qStockCode reaches the veto
    ''' branch. Any exception goes to the PresentationPolicy and is rethrown only when that policy
    ''' asks for it.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim view As GridView, strFundCode As String = "", strClientType As String = "", sErrMsg As String
        Dim dblSettledAmt As Double = 0, dblWSProfit As Double = 0
        Dim dblDevSettledAmtClnt As Double = 0, dblCalcFwdPrice As Decimal = 0, dblCalcSettledAmt As Decimal = 0

        Try
            view = sender

            ' The total row count is refreshed first, whatever column changed.
            txtTotalRow.EditValue = GetTotalRow()
            '[Start] Veto 20151228
            If e.Column.FieldName = "qFundCode" And bExcel = False AndAlso e.Value <> "" Then
                ' The veto input here is built from four header controls joined with "*", not from
                ' the row's stock code, so every row is checked against the same form-level
                ' currencies and counterparty.
                Dim sSecCcy As String = (txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue)
                Dim sFundCode As String = view.GetRowCellValue(e.RowHandle, "qFundCode").ToString
                Dim bValue As Boolean = True
                ' sMsg starts as the string form of bValue ("True") and is what gets written to
                ' the GvVetoErr column after VetoChecking.
                Dim sMsg As String = bValue

                ' strFundCode and strClientType as they stand after this call are stored as
                ' ClientRegion and ClientType on the row.
                Call SetClientInfo(sFundCode, strFundCode, strClientType)
                bValue = VetoChecking(sFundCode, sSecCcy, sMsg, "")

                view.SetRowCellValue(e.RowHandle, GvVeto, bValue)
                view.SetRowCellValue(e.RowHandle, GvVetoErr, sMsg)
                view.SetRowCellValue(e.RowHandle, "ClientRegion", strFundCode)
                view.SetRowCellValue(e.RowHandle, "ClientType", strClientType)
            End If
            '[End] Veto 20151228

            If e.Column.FieldName = "DEV_FaceValue" Then
                ' Both the currency pair and the hedge currency must be chosen; otherwise no
                ' amount is computed and focus moves to the pair combo.
                If cmbCurrPair.Text <> "" And cmbHedgeCurr.Text <> "" Then

                    'hedge curr pair devisor
                    Dim strDev As String = ClassCommonLib.GetParam(cmbCurrPair.Text, "/", 1).ToString

                    ' bWSFlag picks the master fund path, which prices from the row's client
                    ' forward point and fRefPrice. The other path uses only the bank rate and the
                    ' closing reference price from form controls.
                    If bWSFlag = True Then 'master fund: CalcExRateBnk.Value
                        ' A zero face value or a zero bank rate skips the calculation, which also
                        ' keeps the inverted branch from dividing by CalcExRateBnk when it is
                        ' zero.
                        If e.Value <> 0 And CalcExRateBnk.Value <> 0 Then
                            ' When the hedge currency is the first currency of the pair, prices
                            ' are used as quoted; otherwise every rate is inverted (1 / rate)
                            ' before differences are taken.
                            If cmbHedgeCurr.Text = strDev Then 'devisor 
                                ' Example: client forward point 0.0025 plus bank rate 1.35 gives
                                ' 1.3525, rounded to 8 places. With fRefPrice 1.34 and face value
                                ' 100000, (1.3525 - 1.34) * 100000 = 1250, rounded for the settled
                                ' currency.
                                dblCalcFwdPrice = Math.Round((view.GetRowCellValue(e.RowHandle, "DEV_ForwardPointClient") + CalcExRateBnk.Value), 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((dblCalcFwdPrice - view.GetRowCellValue(e.RowHandle, "fRefPrice")) * e.Value), cmbSettledCurr.EditValue)
                                ' The bank-side amount uses form values only (bank forward point,
                                ' bank rate, list WS price and CalcTotalAmt), so it does not
                                ' depend on which row was edited.
                                dblCalcSettledAmt = Math.Round(CalcFwdPointBnk.Value + CalcExRateBnk.Value, 8, MidpointRounding.AwayFromZero)
                                dblSettledAmt = FendarenServices.UtilityService.CurrencyRound(Convert.ToDouble((dblCalcSettledAmt - CalcListWSPrice.Value) * CalcTotalAmt.Value), cmbSettledCurr.EditValue)
                            Else 'currency pair
                                ' In the inverted branch the forward price is not rounded to 8
                                ' places, unlike the quoted branch. Example: bank rate 1.25
                                ' becomes 0.8 before the client forward point is added.
                                dblCalcFwdPrice = view.GetRowCellValue(e.RowHandle, "DEV_ForwardPointClient") + (1 / CalcExRateBnk.Value)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((dblCalcFwdPrice - (1 / view.GetRowCellValue(e.RowHandle, "fRefPrice"))) * e.Value), cmbSettledCurr.EditValue)
                                dblCalcSettledAmt = CalcFwdPointBnk.Value + (1 / CalcExRateBnk.Value)
                                ' When CalcListWSPrice is zero, dblSettledAmt stays 0 and
                                ' CalcSettleAmt is set to 0.
                                If CalcListWSPrice.Value <> 0 Then dblSettledAmt = FendarenServices.UtilityService.CurrencyRound(Convert.ToDouble((dblCalcSettledAmt - (1 / CalcListWSPrice.Value)) * CalcTotalAmt.Value), cmbSettledCurr.EditValue)
                            End If
                            ' Only the client-side amount goes to the row. The bank-side
                            ' dblSettledAmt goes to the CalcSettleAmt control for wholesale
                            ' allocation.
                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)

                            'WS Profit
                            dblWSProfit = FendarenServices.UtilityService.CurrencyRound(((CalcListWSPrice.Value - view.GetRowCellValue(e.RowHandle, "fRefPrice")) * view.GetRowCellValue(e.RowHandle, "DEV_FaceValue")), cmbSettledCurr.EditValue)
                            ' WS profit is always taken in quoted terms, list WS price minus
                            ' fRefPrice times the row's face value, even when the settled amount
                            ' above was computed inverted.
                            view.SetRowCellValue(e.RowHandle, "WSProfit", dblWSProfit)

                            'For WS Allocation
                            CalcSettleAmt.Value = dblSettledAmt
                        End If
                    Else
                        ' Without the master fund flag, the row's own forward point and reference
                        ' price are ignored and the bank forward price is compared with
                        ' CalcCloseRefPrice.
                        If e.Value <> 0 And CalcExRateBnk.Value <> 0 Then
                            If cmbHedgeCurr.Text = strDev Then 'devisor 
                                dblCalcFwdPrice = Math.Round(CalcFwdPointBnk.Value + CalcExRateBnk.Value, 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((dblCalcFwdPrice - CalcCloseRefPrice.Value) * e.Value), cmbSettledCurr.EditValue)
                            Else 'currency pair
                                dblCalcFwdPrice = CalcFwdPointBnk.Value + (1 / CalcExRateBnk.Value)
                                ' If CalcCloseRefPrice is zero, dblDevSettledAmtClnt stays 0 and 0
                                ' is written as the settled amount.
                                If CalcCloseRefPrice.Value <> 0 Then dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((dblCalcFwdPrice - (1 / CalcCloseRefPrice.Value)) * e.Value), cmbSettledCurr.EditValue)
                            End If
                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)
                        End If
                    End If
                Else
                    ' Moves the user to the missing pair selection instead of computing with
                    ' incomplete input.
                    cmbCurrPair.Focus()
                End If
            End If

            '[Start] Walkin Client 20160309
            If bExcel Then
                ' Changing the pair clears the dropdown items first, so an emptied pair leaves
                ' both currency editors with no choices.
                If e.Column.FieldName = "CurrencyPair" Then
                    riCurrencyPair.Items.Clear()
                    ' When bExcelCurrPair is set, the existing hedge and settled currencies are
                    ' kept rather than blanked.
                    If bExcelCurrPair = False Then
                        view.SetRowCellValue(e.RowHandle, "HedgeCurrency", "")
                        view.SetRowCellValue(e.RowHandle, "SettledCurrency", "")
                    End If

                    If e.Value <> "" Then
                        ' The pair code is looked up with GetDesc, and the result is split on "/"
                        ' into its first and second currency.
                        Dim sCurrencyPair As String = UtilityService.GetDesc("qCurrencyPair", "aaDORDAVIOCurrencyPairCalsavo", "qCurrencyPair", e.Value, "")
                        Dim sCcy1 As String = ClassCommonLib.GetParam(sCurrencyPair, "/", 1).ToString
                        Dim sCcy2 As String = ClassCommonLib.GetParam(sCurrencyPair, "/", 2).ToString
                        Dim strItems As String() = {sCcy1, sCcy2}

                        riCurrencyPair.Items.AddRange(strItems)
                        ' Both currency columns share this one repository item, so its list
                        ' reflects the last pair edited until ShowingEditor refreshes it for the
                        ' focused row.
                        GridControl1.RepositoryItems.Add(riCurrencyPair)
                        GvHedgeCurr.ColumnEdit = riCurrencyPair
                        GvSettledCurr.ColumnEdit = riCurrencyPair
                    End If
                End If

                If e.Column.FieldName = "HedgeCurrency" Then
                    ' Picking one currency of the pair sets the settled currency to the other one.
                    ' A value that matches neither leaves SettledCurrency unchanged.
                    If view.GetRowCellValue(e.RowHandle, "CurrencyPair") <> "" Then
                        Dim sCurrencyPair As String = UtilityService.GetDesc("qCurrencyPair", "aaDORDAVIOCurrencyPairCalsavo", "qCurrencyPair", view.GetRowCellValue(e.RowHandle, "CurrencyPair"), "")
                        Dim sCcy1 As String = ClassCommonLib.GetParam(sCurrencyPair, "/", 1).ToString
                        Dim sCcy2 As String = ClassCommonLib.GetParam(sCurrencyPair, "/", 2).ToString

                        If e.Value <> "" Then
                            If e.Value = sCcy1 Then
                                view.SetRowCellValue(e.RowHandle, "SettledCurrency", sCcy2)
                            ElseIf e.Value = sCcy2 Then
                                view.SetRowCellValue(e.RowHandle, "SettledCurrency", sCcy1)
                            End If

                            If view.GetRowCellValue(e.RowHandle, "SettledCurrency") <> "" And view.GetRowCellValue(e.RowHandle, "qCPCode") <> "" Then
                                ' The stock code has the form "DCF*hedge*settled*counterparty",
                                ' for example "DCF*AAA*BBB*C1". Writing it re-raises this handler
                                ' for qStockCode, which runs the veto check.
                                Dim sStockCode As String = "DCF*" & e.Value & "*" & view.GetRowCellValue(e.RowHandle, "SettledCurrency") & "*" & view.GetRowCellValue(e.RowHandle, "qCPCode")
                                view.SetRowCellValue(e.RowHandle, "qStockCode", sStockCode)
                            End If
                        End If
                    End If
                End If

                If e.Column.FieldName = "qCPCode" Then
                    If e.Value <> "" Then
                        If view.GetRowCellValue(e.RowHandle, "HedgeCurrency") <> "" And view.GetRowCellValue(e.RowHandle, "SettledCurrency") <> "" Then
                            ' The same stock code is built when the counterparty is entered after
                            ' the currencies, so the order in which the three cells are filled
                            ' does not matter.
                            Dim sStockCode As String = "DCF*" & view.GetRowCellValue(e.RowHandle, "HedgeCurrency") & "*" & view.GetRowCellValue(e.RowHandle, "SettledCurrency") & "*" & e.Value
                            view.SetRowCellValue(e.RowHandle, "qStockCode", sStockCode)
                        End If
                    End If
                End If

                ' Only walk-in (WC) rows that have a pair and a hedge currency get a computed
                ' settled amount from their own prices.
                If (e.Column.FieldName = "ForwardPrice" Or e.Column.FieldName = "CloseRefPrice") AndAlso _
                    view.GetRowCellValue(e.RowHandle, "qTrnCode") = "WC" AndAlso _
                        (view.GetRowCellValue(e.RowHandle, "CurrencyPair") <> "" And _
                            view.GetRowCellValue(e.RowHandle, "HedgeCurrency") <> "") Then
                    ' The first currency is taken straight from the CurrencyPair cell, without the
                    ' GetDesc lookup used for the dropdown.
                    Dim sCurrencyPair As String = ClassCommonLib.GetParam(view.GetRowCellValue(e.RowHandle, "CurrencyPair"), "/", 1).ToString

                    ' With bCalculate set, the settled amount is always recomputed. Otherwise it
                    ' is filled only while SettledAmt is still 0, so a nonzero imported amount is
                    ' kept.
                    If bCalculate = True Then
                        If view.GetRowCellValue(e.RowHandle, "ForwardPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "CloseRefPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "DEV_FaceValue") <> 0 Then
                            ' Example: forward 1.36, close 1.34, face 100000 gives (1.36 - 1.34) *
                            ' 100000 = 2000. In the inverted case, (1/1.36 - 1/1.34) * 100000 is
                            ' about -1097.46.
                            If view.GetRowCellValue(e.RowHandle, "HedgeCurrency") = sCurrencyPair Then
                                dblCalcFwdPrice = Math.Round(view.GetRowCellValue(e.RowHandle, "CloseRefPrice"), 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound((view.GetRowCellValue(e.RowHandle, "ForwardPrice") - dblCalcFwdPrice) * view.GetRowCellValue(e.RowHandle, "DEV_FaceValue"), view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            Else
                                dblCalcFwdPrice = 1 / view.GetRowCellValue(e.RowHandle, "CloseRefPrice")
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((1 / view.GetRowCellValue(e.RowHandle, "ForwardPrice")) - dblCalcFwdPrice) * view.GetRowCellValue(e.RowHandle, "DEV_FaceValue"), view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            End If

                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)
                        End If
                    Else
                        ' All three inputs must be nonzero, so a partly filled row keeps
                        ' SettledAmt at 0 until the last price or face value arrives.
                        If view.GetRowCellValue(e.RowHandle, "SettledAmt") = 0 AndAlso _
                        (view.GetRowCellValue(e.RowHandle, "ForwardPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "CloseRefPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "DEV_FaceValue") <> 0) Then
                            If view.GetRowCellValue(e.RowHandle, "HedgeCurrency") = sCurrencyPair Then
                                dblCalcFwdPrice = Math.Round(view.GetRowCellValue(e.RowHandle, "CloseRefPrice"), 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound((view.GetRowCellValue(e.RowHandle, "ForwardPrice") - dblCalcFwdPrice) * view.GetRowCellValue(e.RowHandle, "DEV_FaceValue"), view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            Else
                                dblCalcFwdPrice = 1 / view.GetRowCellValue(e.RowHandle, "CloseRefPrice")
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((1 / view.GetRowCellValue(e.RowHandle, "ForwardPrice")) - dblCalcFwdPrice) * view.GetRowCellValue(e.RowHandle, "DEV_FaceValue"), view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            End If

                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)
                        End If
                    End If
                End If

                ' The same formulas apply when the face value changes, using the new value from
                ' e.Value instead of reading the cell back.
                If e.Column.FieldName = "DEV_FaceValue" AndAlso _
                    view.GetRowCellValue(e.RowHandle, "qTrnCode") = "WC" AndAlso _
                        (view.GetRowCellValue(e.RowHandle, "CurrencyPair") <> "" And _
                            view.GetRowCellValue(e.RowHandle, "HedgeCurrency") <> "") Then
                    Dim sCurrencyPair As String = ClassCommonLib.GetParam(view.GetRowCellValue(e.RowHandle, "CurrencyPair"), "/", 1).ToString

                    If bCalculate = True Then
                        If e.Value <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "CloseRefPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "ForwardPrice") <> 0 Then
                            If view.GetRowCellValue(e.RowHandle, "HedgeCurrency") = sCurrencyPair Then
                                dblCalcFwdPrice = Math.Round(view.GetRowCellValue(e.RowHandle, "CloseRefPrice"), 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound((view.GetRowCellValue(e.RowHandle, "ForwardPrice") - dblCalcFwdPrice) * e.Value, view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            Else
                                dblCalcFwdPrice = 1 / view.GetRowCellValue(e.RowHandle, "CloseRefPrice")
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((1 / view.GetRowCellValue(e.RowHandle, "ForwardPrice")) - dblCalcFwdPrice) * e.Value, view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            End If

                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)
                        End If
                    Else
                        ' Mirrors the branch above; an existing nonzero SettledAmt is left
                        ' untouched when bCalculate is off.
                        If view.GetRowCellValue(e.RowHandle, "SettledAmt") = 0 AndAlso _
                        (e.Value <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "CloseRefPrice") <> 0 And _
                        view.GetRowCellValue(e.RowHandle, "ForwardPrice") <> 0) Then
                            If view.GetRowCellValue(e.RowHandle, "HedgeCurrency") = sCurrencyPair Then
                                dblCalcFwdPrice = Math.Round(view.GetRowCellValue(e.RowHandle, "CloseRefPrice"), 8, MidpointRounding.AwayFromZero)
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound((view.GetRowCellValue(e.RowHandle, "ForwardPrice") - dblCalcFwdPrice) * e.Value, view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            Else
                                dblCalcFwdPrice = 1 / view.GetRowCellValue(e.RowHandle, "CloseRefPrice")
                                dblDevSettledAmtClnt = FendarenServices.UtilityService.CurrencyRound(((1 / view.GetRowCellValue(e.RowHandle, "ForwardPrice")) - dblCalcFwdPrice) * e.Value, view.GetRowCellValue(e.RowHandle, "SettledCurrency"))
                            End If

                            view.SetRowCellValue(e.RowHandle, "SettledAmt", dblDevSettledAmtClnt)
                        End If
                    End If
                End If
                '[End] Walkin Client 20160309

                '[Start] Veto 20160308
                If e.Column.FieldName = "qStockCode" Or e.Column.FieldName = "qFundCode" Then
                    ' In Excel mode the veto is checked against the row's own stock code and
                    ' transaction code, and the result goes to the Veto and VetoErr fields. The
                    ' fund-code branch at the top is skipped because bExcel is set.
                    Dim bIsValid As Boolean = VetoChecking(view.GetRowCellValue(e.RowHandle, "qFundCode"), view.GetRowCellValue(e.RowHandle, "qStockCode"), sErrMsg, view.GetRowCellValue(e.RowHandle, "qTrnCode"))
                    view.SetRowCellValue(e.RowHandle, "Veto", bIsValid)
                    view.SetRowCellValue(e.RowHandle, "VetoErr", sErrMsg)
                End If
                '[End] Veto 20160308
            End If
            '[End] Walkin Client 20160309
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; Throw keeps the
            ' original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills the shared hedge/settled dropdown with the two currencies of the focused row's pair.
    ''' </summary>
    Private Sub GridView1_ShowingCurrencyEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        ' This runs only in Excel mode and only for the hedge and settled columns. The list is
        ' cleared before refilling, so a row without a pair shows no choices rather than another
        ' row's currencies. The editor is never cancelled.
        Dim view As GridView = sender
        If bExcel AndAlso (view.FocusedColumn Is GvHedgeCurr OrElse view.FocusedColumn Is GvSettledCurr) Then
            Dim sPair As String = Convert.ToString(view.GetFocusedRowCellValue("CurrencyPair"))
            riCurrencyPair.Items.Clear()
            If sPair <> "" Then
                ' Uses the same GetDesc lookup and "/" split as the CurrencyPair branch, so the
                ' dropdown matches what that branch offers.
                Dim sCurrencyPair As String = UtilityService.GetDesc("qCurrencyPair", "aaDORDAVIOCurrencyPairCalsavo", "qCurrencyPair", sPair, "")
                riCurrencyPair.Items.AddRange(New String() {ClassCommonLib.GetParam(sCurrencyPair, "/", 1).ToString, ClassCommonLib.GetParam(sCurrencyPair, "/", 2).ToString})
            End If
        End If
    End Sub
#End Region 'Grid Events

End Class
