' Reverses the transactions listed in the wizard's final step and keeps its option controls
' consistent. btnRun_Click walks the rows bound to gcStatus, reverses each one and records
' progress in the Status column. When sSelection starts with "E", each row is re-posted as a
' back-dated bond transaction with its own roll; when it starts with "R", one roll runs after the
' loop. The other handlers check the trade date against dtRollCheckDate and lock chkSettOnly and
' cmbOptions by the chosen action. Each handler rethrows an error only when the
' "PresentationPolicy" exception policy asks it to.
Imports DevExpress.XtraEditors
Imports ObreRo.MainMdl
Imports DevExpress.XtraEditors.Repository

Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Partial Public Class FormEditReversalWizard
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"


    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        Dim n As Double
        Dim dtTradeDate As Date
        Try
            Dim dt As DataTable = gcStatus.DataSource
            n = 0
            For intCnt = 0 To dt.Rows.Count - 1

                ' Back navigation is switched off once processing starts, so the wizard cannot go
                ' back to earlier pages after any reversal has been sent.
                PgStatus.AllowBack = False
                Dim rRow As DataRow = dt.Rows(intCnt)
                PelnoVik.FendarenServices.RadarPortFolioService.TranReverse(rRow.Item("qEventTrxID"), rRow.Item("RevDate"), Date.MinValue)
                ' Status 50 means the reversal call returned, and 100 means the row is fully done,
                ' so a row left at 50 shows where an exception stopped the run.
                gvStatus.SetRowCellValue(intCnt, "Status", 50)

                ' Accrued interest is converted by the row's rate: AccrInt 200 with ExchgRateSF
                ' 1.5 gives 300, which is passed to BndBackDatedTran.
                n = rRow("AccrInt") * rRow("ExchgRateSF")
                If sSelection.StartsWith("E") Then

                    Dim sError As String = ""
                    ' The position key is MasterBuyID, or qEventTrxID when MasterBuyID is empty;
                    ' the same key is passed to BndBackDatedTran below.
                    PelnoVik.FendarenServices.ProcessingService.RollBondService(rRow.Item("TradeDate"), sError, rRow.Item("qFundCode"),
                                                                            rRow.Item("qStockCode"),
                                                                            IIf(rRow.Item("MasterBuyID").ToString = "", rRow.Item("qEventTrxID"), rRow.Item("MasterBuyID")).ToString, True)

                    PelnoVik.FendarenServices.ProcessingService.BndBackDatedTran(rRow.Item("qFundCode"),
                                                          rRow.Item("qStockCode"),
                                                          IIf(rRow.Item("MasterBuyID").ToString = "", rRow.Item("qEventTrxID"), rRow.Item("MasterBuyID")).ToString, rRow.Item("CostSC"), rRow.Item("SCNetProceed"), rRow.Item("UnitFaceValue"), n,
                                                           rRow.Item("qTrnCode"), rRow.Item("TradeDate"), rRow.Item("ValueDate"), rRow.Item("AccDate"),
                                                           rRow.Item("TranYTM"),
                                                           rRow.Item("qCPCode"), rRow.Item("TranPrice"), rRow.Item("CrossTrade"), rRow.Item("qTranMethod"),
                                                           "Edited by wizard", rRow.Item("LCD"), rRow.Item("NCD"), rRow.Item("ExchgRateSF"), rRow.Item("ParcelID"), rRow.Item("WSPrice"), rRow.Item("WSYTM"),
                                                               rRow.Item("WSProfit"), rRow.Item("WSSettledValue"), rRow.Item("VAT"), "", rRow.Item("MaturityDate"), rRow.Item("qInvType"))
                ElseIf intCnt = 0 Then 'If just wanted to Reverse the Current Position
                    ' On the reverse-only path, dtTradeDate keeps the earliest trade date,
                    ' starting from the first row; trade dates on days 10, 5 and 8 leave day 5.
                    dtTradeDate = rRow("TradeDate")
                ElseIf dtTradeDate > CDate(rRow("TradeDate")) Then
                    dtTradeDate = rRow("TradeDate")
                End If


                gvStatus.SetRowCellValue(intCnt, "Status", 100)
            Next
            ' One roll covers all reversed rows, starting from the earliest trade date and using
            ' the first row's fund, stock and key; it is skipped when the grid is empty.
            If sSelection.StartsWith("R") And dt.Rows.Count > 0 Then
                PelnoVik.FendarenServices.ProcessingService.RollBondService(dtTradeDate, "", dt(0).Item("qFundCode"), dt(0).Item("qStockCode"), IIf(dt(0).Item("MasterBuyID").ToString = "", dt(0).Item("qEventTrxID"), dt(0).Item("MasterBuyID")).ToString, False)
            End If
            MessageBox.Show(MYLanguage.Str_ProcessDone & "!", MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Disabling the button stops the same rows from being reversed twice.
            btnRun.Enabled = False

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    Private Sub dtpTradeDate_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles dtpTradeDate.Validating
        Try
            ' Cancelling keeps focus in the editor, so a trade date before dtRollCheckDate cannot
            ' be committed.
            If dtpTradeDate.DateTime < dtRollCheckDate Then
                e.Cancel = True
                MsgBox(MYLanguage.Str_EditDisallowedCosRollCheckDT, MsgBoxStyle.Critical, MYLanguage.Str_ActionDeny)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbStep2Action_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStep2Action.SelectedIndexChanged
        Try
            If CType(sender, ComboBoxEdit).SelectedIndex = 1 Then
                chkSettOnly.Enabled = True
            Else
                ' If the box was checked, unchecking it before disabling raises
                ' chkSettOnly_CheckedChanged, which re-enables cmbOptions.
                chkSettOnly.Checked = False
                chkSettOnly.Enabled = False
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub chkSettOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkSettOnly.CheckedChanged
        Try

            If sender.Checked = True Then
                ' Settlement-only forces the first option and locks the combo until the box is
                ' cleared.
                cmbOptions.SelectedIndex = 0
                cmbOptions.Enabled = False
            Else
                cmbOptions.Enabled = True
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

#End Region

End Class
