' Lets the user pick a batch in one of three combo boxes (edit, enquiry, print), load its rows
' into the grid with the matching column layout, open an edit/update dialog for the print batch,
' or export that batch to an Excel .xls file. The export reads status "T" withdrawal rows for the
' batch and copies them into a local table sorted by fund name. That table goes to AddNewSheet,
' and header cells, column totals and a foreign-exchange breakdown are then written around the
' data before saving. The Excel instance is created before the data is checked, so the save,
' cancel, no-data and exception branches each quit and release it.
Option Explicit On

Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic.CompilerServices
Imports PelnoVik.RS_CapitalService.DsProCshFo
Imports System.Reflection
Imports FendarenCommonLib
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling


Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' An empty combo text is ignored, so clearing the box programmatically does not reload the
    ''' grid; otherwise the edit grid is loaded and the process-date column is shown at position 4.
    ''' </summary>
    Private Sub cmbBatch_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbBatch.EditValueChanged
        If cmbBatch.Text <> "" Then
            LoadEditBatchGrid(cmbBatch.Text)
            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
        End If
    End Sub

    ''' <summary>
    ''' Loads status "S" rows for the chosen batch, hides the selection column and disables Save
    ''' while the enquiry view is shown.
    ''' </summary>
    Private Sub cmbEnquiryBatch_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbEnquiryBatch.EditValueChanged
        If cmbEnquiryBatch.Text <> "" Then
            LoadGrid(cmbEnquiryBatch.Text, "S")
            gvSelect.Visible = False
            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
            btnSave.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Uses status "T", the same status the print export reads, and also reveals the cheque number
    ''' and cheque date columns.
    ''' </summary>
    Private Sub cmbPrintBatch_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbPrintBatch.EditValueChanged
        If cmbPrintBatch.Text <> "" Then
            LoadGrid(cmbPrintBatch.Text, "T")
            gvSelect.Visible = False
            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
            gvChequeNo.Visible = True
            gvChequeDate.Visible = True
        End If

    End Sub
    Private Sub btnEditUpdate_Click(sender As Object, e As EventArgs) Handles btnEditUpdate.Click
        If cmbPrintBatch.Text <> "" Then

            ' The batch ID and the literal 4 are passed to the dialog; ShowDialog blocks, so the
            ' wait cursor stays until the dialog closes.
            Dim fUpdate As New FormCYDATRAWithdrawalProcess(cmbPrintBatch.Text, 4)
            Me.Cursor = Cursors.WaitCursor
            fUpdate.ShowDialog()
            Me.Cursor = Cursors.Default

            ' After the dialog closes, the print selection and grid are cleared so data edited in
            ' the dialog is not shown stale; the empty value does not trigger a reload because the
            ' change handler skips empty text.
            Me.cmbPrintBatch.SetMyValue("")
            Me.gcCapital.DataSource = Nothing
            gvSelect.Visible = False
            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
        Else
            MessageBox.Show("Please select Batch ID before edit/update.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If cmbPrintBatch.Text <> "" Then

            ' Excel starts before the batch data is fetched, which is why the no-data branch
            ' further down must also quit and release it.
            Dim thisApplication As New Microsoft.Office.Interop.Excel.Application

            Dim dsp As TmpCYDATRAWithdrawalProcessDataTable
            Dim newWorkbook As Workbook = Nothing

            dsp = PelnoVik.FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchIDNStatus(cmbPrintBatch.Text, "T")

            If dsp.Rows.Count > 0 Then
                Try
                    Dim strPathFile As String = Nothing
                    Using dlg As New SaveFileDialog
                        dlg.RestoreDirectory = True
                        dlg.Filter = "Excel XLS Files(*.xls)|*.xls"
                        dlg.FilterIndex = 3
                        If dlg.ShowDialog = DialogResult.OK Then
                            strPathFile = dlg.FileName

                            Dim dsWithdraw As New DataSet
                            Dim dtWithdraw As New System.Data.DataTable

                            Dim dt As New System.Data.DataTable
                            Dim misValue As Object = Missing.Value

                            With thisApplication
                                .SheetsInNewWorkbook = 1

                                newWorkbook = .Workbooks.Add(misValue)

                                ' Column order fixes the sheet columns: RequestAmount lands in F
                                ' and NetAmountMYR in P. The totals written later to F–K and N–P,
                                ' and the L:M rate format, depend on this order.
                                dt.Columns.Add(New DataColumn("FundCode", GetType(String)))
                                dt.Columns.Add(New DataColumn("FundName", GetType(String)))
                                dt.Columns.Add(New DataColumn("Type", GetType(String)))
                                dt.Columns.Add(New DataColumn("RequestDate", GetType(DateTime)))
                                dt.Columns.Add(New DataColumn("StockSoldOffDate", GetType(DateTime)))
                                dt.Columns.Add(New DataColumn("RequestAmount", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("ManagementFee", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("PerformanceFee", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("AmountAfterFees", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("BankChargesUSD", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("NetAmountUSD", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("TreasuryRate", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("ClientRate", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("GrossAmountMYR", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("BankChargesMYR", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("NetAmountMYR", GetType(Decimal)))
                                dt.Columns.Add(New DataColumn("PaymentMode", GetType(String)))
                                dt.Columns.Add(New DataColumn("PaymentNo", GetType(String)))
                                dt.Columns.Add(New DataColumn("PaymentDate", GetType(DateTime)))
                                dt.Columns.Add(New DataColumn("PaymentClearanceDate", GetType(DateTime)))

                                Dim sumReqAmount As Double = 0
                                Dim sumMngFee As Double = 0
                                Dim sumPerfmncFee As Double = 0
                                Dim sumAfterFees As Double = 0
                                Dim sumBnkChgUSD As Double = 0
                                Dim sumNetAmountUSD As Double = 0
                                Dim sumGrossAmountMYR As Double = 0
                                Dim sumBnkChgMYR As Double = 0
                                Dim sumNetAmountMYR As Double = 0

                                If dsp.Rows.Count > 0 Then

                                    For i As Integer = 0 To dsp.Rows.Count - 1
                                        Dim row As DataRow = dt.NewRow

                                        row.Item("FundCode") = dsp(i).qFundCode
                                        ' Fund names are looked up with one service call per row,
                                        ' so large batches make one round trip per withdrawal.
                                        row.Item("FundName") = PelnoVik.FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", dsp(i).qFundCode, "")
                                        row.Item("Type") = dsp(i).Type
                                        row.Item("RequestDate") = dsp(i).NotificationDate

                                        ' When GenFeeDate equals the placeholder 1-1-3000, the
                                        ' process date is reported as the stock sold-off date
                                        ' instead.
                                        If dsp(i).GenFeeDate <> "1-1-3000" Then
                                            row.Item("StockSoldOffDate") = dsp(i).GenFeeDate
                                        Else
                                            row.Item("StockSoldOffDate") = dsp(i).ProcessDate
                                        End If

                                        row.Item("RequestAmount") = dsp(i).GrossProceed
                                        sumReqAmount += row.Item("RequestAmount")
                                        row.Item("ManagementFee") = dsp(i).ExpMngFee
                                        sumMngFee += row.Item("ManagementFee")
                                        row.Item("PerformanceFee") = dsp(i).ExpPerformanceFee
                                        sumPerfmncFee += row.Item("PerformanceFee")
                                        ' Example: gross 10,000, management fee 100, performance
                                        ' fee 50 gives 9,850. NetAmountUSD below comes straight
                                        ' from NetProceed and is not derived from this figure
                                        ' minus bank charges.
                                        row.Item("AmountAfterFees") = (dsp(i).GrossProceed - dsp(i).ExpMngFee) - dsp(i).ExpPerformanceFee
                                        sumAfterFees += row.Item("AmountAfterFees")
                                        row.Item("BankChargesUSD") = dsp(i).ExpBankCharges
                                        sumBnkChgUSD += row.Item("BankChargesUSD")
                                        row.Item("NetAmountUSD") = dsp(i).NetProceed
                                        sumNetAmountUSD += row.Item("NetAmountUSD")
                                        row.Item("TreasuryRate") = dsp(i).ExchgRateToMYR
                                        row.Item("ClientRate") = dsp(i).MiddleExchangeRate
                                        row.Item("GrossAmountMYR") = dsp(i).GrossAmountMYR
                                        sumGrossAmountMYR += row.Item("GrossAmountMYR")
                                        row.Item("BankChargesMYR") = dsp(i).ExpBankChargesMYR
                                        sumBnkChgMYR += row.Item("BankChargesMYR")
                                        row.Item("NetAmountMYR") = dsp(i).NetAmountMYR
                                        sumNetAmountMYR += row.Item("NetAmountMYR")
                                        row.Item("PaymentMode") = dsp(i).PaymentMode
                                        row.Item("PaymentNo") = dsp(i).ChequeNo
                                        row.Item("PaymentDate") = dsp(i).ChequeDate
                                        row.Item("PaymentClearanceDate") = dsp(i).ReportDateOne

                                        dt.Rows.Add(row)
                                    Next
                                    ' ToTable copies the view into a new table in sorted order, so
                                    ' AddNewSheet receives the rows already sorted by fund name.
                                    dt.DefaultView.Sort = " FundName ASC"
                                    dt = dt.DefaultView.ToTable

                                    ' The cell addresses below assume the data rows fill rows 5
                                    ' through count+4, as the L5:M range formatted at the end
                                    ' shows.
                                    AddNewSheet(thisApplication, dt, True, "WithdrawalProcess", 4)

                                End If
                                ' Excel is made visible and handed to the user while the sheet is
                                ' still being filled; it is closed again once the file is saved.
                                .Caption = "WithdrawalProcess"
                                .Visible = True
                                .WindowState = XlWindowState.xlMaximized
                                .UserControl = True

                                .Range("A1").Value = "Batch No :"
                                ' The header takes the batch ID and cheque date from the first row
                                ' only; dsp(0) is reached only after the row count was checked
                                ' above.
                                .Range("B1").Value = dsp(0).qBatchID
                                .Range("A2").Value = "Date :"
                                .Range("B2").Value() = dsp(0).ChequeDate.ToString("dd-MMM-yyyy")

                                ' Totals go on the row right after the data: with 3 rows the data
                                ' ends on row 7 and the totals sit on row 8.
                                .Range("F" & dsp.Rows.Count + 5).Value = sumReqAmount
                                .Range("G" & dsp.Rows.Count + 5).Value = sumMngFee
                                .Range("H" & dsp.Rows.Count + 5).Value = sumPerfmncFee
                                .Range("I" & dsp.Rows.Count + 5).Value = sumAfterFees
                                .Range("J" & dsp.Rows.Count + 5).Value = sumBnkChgUSD
                                .Range("K" & dsp.Rows.Count + 5).Value = sumNetAmountUSD

                                .Range("N" & dsp.Rows.Count + 5).Value = sumGrossAmountMYR
                                .Range("O" & dsp.Rows.Count + 5).Value = sumBnkChgMYR
                                .Range("P" & dsp.Rows.Count + 5).Value = sumNetAmountMYR

                                .Range("D" & dsp.Rows.Count + 7).Value = "MYR"

                                .Range("B" & dsp.Rows.Count + 8).Value = "Bank Counter Rate"
                                ' Counter rate is client − (treasury − client), that is 2 × client
                                ' − treasury. With treasury 4.20 and client 4.10 it gives 4.00,
                                ' using the first row's rates for the whole batch.
                                .Range("C" & dsp.Rows.Count + 8).Value = (dsp(0).MiddleExchangeRate - (dsp(0).ExchgRateToMYR - dsp(0).MiddleExchangeRate))
                                .Range("B" & dsp.Rows.Count + 9).Value = "Bank Treasury Rate"
                                .Range("C" & dsp.Rows.Count + 9).Value = dsp(0).ExchgRateToMYR
                                ' MYR value of the summed net USD at the treasury rate, rounded to
                                ' 2 decimals.
                                .Range("D" & dsp.Rows.Count + 9).Value = Math.Round(dsp(0).ExchgRateToMYR * sumNetAmountUSD, 2)

                                .Range("B" & dsp.Rows.Count + 10).Value = "FX Profit Sharing (50%)"
                                ' The rate spread is treasury minus client. For example, 0.10 ×
                                ' 1,000 USD net gives 100.00 in column D.
                                .Range("C" & dsp.Rows.Count + 10).Value = (dsp(0).ExchgRateToMYR - dsp(0).MiddleExchangeRate)
                                .Range("D" & dsp.Rows.Count + 10).Value = Math.Round((dsp(0).ExchgRateToMYR - dsp(0).MiddleExchangeRate) * sumNetAmountUSD, 2)
                                .Range("E" & dsp.Rows.Count + 10).Value = "Foreign Exchange Rate Income"

                                .Range("B" & dsp.Rows.Count + 11).Value = "Client Rate"
                                .Range("C" & dsp.Rows.Count + 11).Value = dsp(0).MiddleExchangeRate
                                .Range("D" & dsp.Rows.Count + 11).Value = Math.Round(dsp(0).MiddleExchangeRate * sumNetAmountUSD, 2)

                                .Range("D" & dsp.Rows.Count + 9 & ":" & "D" & dsp.Rows.Count + 11).NumberFormat = GetFormatString("MONEY", 2)

                                .Range("C" & dsp.Rows.Count + 14).Value = "Check"
                                ' Treasury amount minus spread amount minus client amount.
                                ' Algebraically this is zero, but each term is rounded separately,
                                ' so it can show a small residue such as 0.01.
                                .Range("D" & dsp.Rows.Count + 14).Value = Math.Round(dsp(0).ExchgRateToMYR * sumNetAmountUSD, 2) - Math.Round((dsp(0).ExchgRateToMYR - dsp(0).MiddleExchangeRate) * sumNetAmountUSD, 2) - Math.Round(dsp(0).MiddleExchangeRate * sumNetAmountUSD, 2)
                                .Range("D" & dsp.Rows.Count + 14).NumberFormat = GetFormatString("RATE", 2)

                                .Range("L5:M" & dsp.Rows.Count + 4).NumberFormat = GetFormatString("RATE", 2)

                            End With

                            ' strPathFile is only assigned when the dialog returned OK, so this
                            ' guard mainly rejects a blank name.
                            If strPathFile IsNot Nothing AndAlso strPathFile.Trim <> String.Empty Then
                                ' Suppresses Excel's prompt so an existing file at the chosen path
                                ' is overwritten silently.
                                newWorkbook.Application.DisplayAlerts = False
                                ' xlWorkbookNormal matches the .xls filter offered in the dialog.
                                newWorkbook.SaveAs(strPathFile, Excel.XlFileFormat.xlWorkbookNormal, misValue, misValue, misValue, misValue, Excel.XlSaveAsAccessMode.xlExclusive, misValue, misValue, misValue, misValue, misValue)
                            End If

                            newWorkbook.Close(True, misValue, misValue)

                            ' The workbook is released before the application, so the references
                            ' are dropped in the order they were created.
                            thisApplication.Quit()
                            releaseObject(newWorkbook)
                            releaseObject(thisApplication)

                            MessageBox.Show("Report is successfully saved in " + strPathFile, MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Else
                            ' On cancel no workbook exists yet, so only the application is quit
                            ' and released.
                            thisApplication.Quit()
                            releaseObject(thisApplication)
                        End If
                    End Using

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ' Prompts are suppressed so Quit is not held up by a save dialog. newWorkbook
                    ' is still Nothing when the failure came before Workbooks.Add.
                    thisApplication.DisplayAlerts = False
                    thisApplication.Quit()
                    If newWorkbook IsNot Nothing Then
                        releaseObject(newWorkbook)
                    End If
                    releaseObject(thisApplication)
                End Try
            Else
                ' No rows were returned for the batch, so the Excel instance started above is shut
                ' down before the message is shown.
                thisApplication.Quit()
                releaseObject(thisApplication)
                MessageBox.Show("No related batch data.", MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        Else
            ' Reached when no print batch is selected; Excel is never started on this path.
            MessageBox.Show("Please select Batch ID before print report.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
