' Fills a shared withdrawal table, dtCapital, from two sources and shows it in the gcCapital grid.
' One source is an Excel sheet named WITHDRAWAL, read row by row through Office interop; the other
' is a single entry typed into the form fields. Both paths set the same defaults: Status
' "Pending", qTempTrnID "N/A", qBatchID "New" and zero for the three expense columns. The upload
' records the row count before it starts, so any failed check or exception trims dtCapital back to
' that count. Three batch lookups reload their lists from TmpCYDATRAWithdrawalProcess, each with
' its own status filter, and the tab handler relabels the buttons and switches grid columns for
' each stage.
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ZallaNia.ModAnnex
Imports PelnoVik
Imports PelnoVik.FendarenServices

Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnBatchUpload_Click(sender As System.Object, e As System.EventArgs) Handles btnBatchUpload.Click


        Dim objExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        ' Captured before anything is read so RemoveUploadedRows removes only rows added by this
        ' upload and keeps rows that were already in the grid.
        Dim intStartRows As Integer = dtCapital.Rows.Count
        Try

            ShowWaitForm(True)
            Dim StrPath As String
            Dim openfile As New OpenFileDialog()
            openfile.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is opened and the wait form
            ' is closed at the end of the Try block.
            If openfile.FileName <> "" And openfile.FileName <> Nothing Then
                StrPath = openfile.FileName

                objExcel = New Microsoft.Office.Interop.Excel.Application
                Dim ExcelWorkBook As Microsoft.Office.Interop.Excel.Workbook
                Dim ExcelWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
                Dim hwnd As New IntPtr(0)
                Dim Val As String = "WITHDRAWAL"
                Dim intRows As Integer
                Dim FundName As String
                hwnd = New IntPtr(objExcel.Parent.Hwnd)
                ExcelWorkBook = objExcel.Workbooks.Open(StrPath)
                ' The workbook must contain a sheet named WITHDRAWAL; if it does not, the lookup
                ' throws and the Catch block rolls back and cleans up.
                ExcelWorkSheet = CType(ExcelWorkBook.Sheets(Val), Microsoft.Office.Interop.Excel.Worksheet)
                Dim intMaxRow As Integer
                ' The row bound is the count of non-empty cells in column B, header included; for
                ' a header plus three data rows it returns 4.
                intMaxRow = GetMaxRecord(ExcelWorkSheet, objExcel)
                ' Row 1 is the header, so data is read from row 2 up to the count; with a count of
                ' 4 that is rows 2, 3 and 4.
                For intRows = 2 To intMaxRow

                    ' From row 3 on, a blank fund code ends the loop quietly as the end of the
                    ' data; a blank A2 is not skipped and is reported as an error below.
                    If intRows <> 2 Then

                        If ExcelWorkSheet.Range("A" & intRows).Value = vbNullString Then Exit For

                    End If


                    Dim newRow As DataRow = dtCapital.NewRow()
                    ' Fund code (A), notification date (B) and type (D) are required; the amount
                    ' (C) is checked by IsNumeric further down and the remark (E) is optional.
                    If ExcelWorkSheet.Range("A" & intRows).Value = vbNullString OrElse
                       ExcelWorkSheet.Range("B" & intRows).Value = vbNullString OrElse
                       ExcelWorkSheet.Range("D" & intRows).Value = vbNullString Then
                        ShowWaitForm(False)
                        MessageBox.Show("Column A-L: Empty value found at Row " + intRows.ToString() + ". " + vbCrLf + "Please check again.", "Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Each failed check stops the loop and removes the rows this upload already
                        ' added to dtCapital before the grid is rebound below.
                        RemoveUploadedRows(intStartRows)
                        ' Exit For only leaves the loop, so the workbook is still closed and the
                        ' grid rebound, now without this upload's rows.
                        Exit For
                    End If

                    ' The code is upper-cased before the lookup and before it is stored, so "abc1"
                    ' and "ABC1" give the same row.
                    Dim FundCode As String = ExcelWorkSheet.Range("A" & intRows).Value.ToString.ToUpper()
                    ' A result of "0" is treated as not found; the extra " and Inactive=0" filter
                    ' means an inactive fund code is rejected the same way as an unknown one.
                    FundName = FendarenServices.UtilityService.GetDesc("qFundCode", "aaDORDAVIOFundCalsavo", "qFundCode", FundCode, " and Inactive=0")
                    If FundName = "0" Then
                        ShowWaitForm(False)
                        MessageBox.Show("Invalid Fund Code at Row " + intRows.ToString() + " - " + FundCode, "Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        RemoveUploadedRows(intStartRows)
                        Exit For
                    End If
                    newRow("qFundCode") = FundCode
                    ' The display name is looked up by the same code without the Inactive filter,
                    ' which is safe here because the code has already passed the filtered check.
                    newRow("FundName") = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", FundCode, "")

                    ' The date is stored as the cell's text and is not parsed or checked here.
                    Dim NotificationDate As String = ExcelWorkSheet.Range("B" & intRows).Value.ToString
                    newRow("NotificationDate") = NotificationDate

                    ' A blank C cell has no value to convert, so it reaches the Catch block, which
                    ' rolls back the upload in the same way.
                    Dim Amount As String = ExcelWorkSheet.Range("C" & intRows).Value.ToString
                    If Not IsNumeric(Amount) Then
                        ShowWaitForm(False)
                        MessageBox.Show("Invalid Amount at Row " + intRows.ToString() + " - " + Amount, "Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        RemoveUploadedRows(intStartRows)
                        Exit For
                    End If
                    ' The amount is stored as text with two decimals; for example, "1234.5"
                    ' becomes "1234.50".
                    newRow("Amount") = CDbl(Amount).ToString("0.00")

                    Dim [Type] As String = ExcelWorkSheet.Range("D" & intRows).Value.ToString.ToUpper()
                    ' Compared after upper-casing, so "full" and "Partial" are accepted and stored
                    ' as "FULL" and "PARTIAL".
                    If Not ([Type] = "FULL" Or [Type] = "PARTIAL") Then
                        ShowWaitForm(False)
                        MessageBox.Show("Invalid Type (FULL or PARTIAL) at Row " + intRows.ToString() + " - " + [Type], "Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        RemoveUploadedRows(intStartRows)
                        Exit For
                    End If
                    newRow("Type") = [Type]

                    If ExcelWorkSheet.Range("E" & intRows).Value = vbNullString Then
                        newRow("Remark") = ""
                    Else
                        newRow("Remark") = ExcelWorkSheet.Range("E" & intRows).Value.ToString
                    End If

                    ' Uploaded rows start selected, matching rows added with btnToGrid.
                    newRow("Select") = True

                    newRow("Status") = "Pending"
                    newRow("qTempTrnID") = "N/A"
                    newRow("qBatchID") = "New"
                    newRow("ExpMngFee") = 0
                    newRow("ExpPerformanceFee") = 0
                    newRow("ExpBankCharges") = 0

                    dtCapital.Rows.Add(newRow)
                Next

                ' Reached on success and after any Exit For; the workbook and Excel are shut down
                ' before their COM references are released.
                ExcelWorkBook.Close()
                objExcel.Quit()

                ' References are released from the innermost object outward: sheet, then workbook,
                ' then the application.
                releaseObject(ExcelWorkSheet)
                releaseObject(ExcelWorkBook)
                releaseObject(objExcel)
                objExcel = Nothing

                ' Rebinding after the loop shows every row added, or the rolled-back table if a
                ' check failed.
                gcCapital.DataSource = dtCapital
                gvCapital.BestFitColumns()

                ShowWaitForm(False)

            End If
            ShowWaitForm(False)
        Catch ex As Exception
            ShowWaitForm(False)
            ' The rollback runs before the exception policy, so a rethrow cannot leave a partial
            ' upload in dtCapital.
            RemoveUploadedRows(intStartRows)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

            ' On an exception, Excel is closed only if it was started; objExcel stays Nothing when
            ' the dialog was cancelled.
            If objExcel IsNot Nothing Then
                objExcel.Workbooks.Close()
                objExcel.Quit()
                releaseObject(objExcel)
            End If
        End Try

    End Sub

    Private Sub btnToGrid_Click(sender As System.Object, e As System.EventArgs) Handles btnToGrid.Click
        Try
            ' A fund code and a withdrawal type must both be chosen before any row is added.
            If cmbFundCode.Text = "" OrElse rgType.SelectedIndex = -1 Then
                MessageBox.Show(MYLanguage.Str_ValidateFail, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Amount Validation
            If rgType.SelectedIndex = 1 Then
                ' The second type option, which this check treats as a partial withdrawal, may not
                ' take more than LastNav.
                If txtAmount.EditValue > LastNav Then
                    MessageBox.Show("Amount must less or equal to Last Nav.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' What remains after the withdrawal, converted at LastExchgRate, must be at least
                ' 50,000; with LastNav 100,000, amount 80,000 and rate 1, the 20,000 left is
                ' rejected.
                If ((LastNav - txtAmount.EditValue) * LastExchgRate) < 50000 Then
                    MessageBox.Show("PARTIAL withdrawal must reserve at least RM 50,000.00.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If


            ' Uses the same columns and defaults as the Excel upload, but the editor values are
            ' stored as entered, without the two-decimal text formatting.
            Dim newRow As DataRow = dtCapital.NewRow()
            newRow(dtCapital.Columns("Select")) = True
            newRow(dtCapital.Columns("qFundCode")) = cmbFundCode.EditValue
            newRow(dtCapital.Columns("FundName")) = txtFundName.Text
            newRow(dtCapital.Columns("NotificationDate")) = dtpNotificationDate.EditValue
            newRow(dtCapital.Columns("Amount")) = txtAmount.EditValue
            newRow(dtCapital.Columns("Type")) = rgType.EditValue
            newRow(dtCapital.Columns("Remark")) = txtRemark.Text
            newRow(dtCapital.Columns("Status")) = "Pending"
            newRow(dtCapital.Columns("qTempTrnID")) = "N/A"
            newRow(dtCapital.Columns("qBatchID")) = "New"
            newRow(dtCapital.Columns("ExpMngFee")) = 0
            newRow(dtCapital.Columns("ExpPerformanceFee")) = 0
            newRow(dtCapital.Columns("ExpBankCharges")) = 0
            dtCapital.Rows.Add(newRow)

            gcCapital.DataSource = dtCapital
            gvCapital.BestFitColumns()

            ' The entry fields are cleared after each row is added so the next withdrawal can be
            ' typed in.
            cmbFundCode.SetMyValue("")
            txtFundName.Text = ""
            txtAmount.EditValue = 0
            rgType.SelectedIndex = -1
            txtRemark.Text = ""


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Counts non-empty cells in column B of the given sheet through Excel's COUNTA; if the policy
    ''' handles an exception without rethrowing, the result is 0 and the upload loop does not run.
    ''' </summary>
    Private Function GetMaxRecord(ByVal v_ObjSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal v_ObjXL As Microsoft.Office.Interop.Excel.Application) As Integer
        Dim intValue As Integer
        Try
            intValue = v_ObjXL.WorksheetFunction.CountA(v_ObjSheet.Range("B:B"))
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
        Return intValue
    End Function

    ''' <summary>
    ''' Removes rows from the end until dtCapital is back to v_StartCount; with a start of 5 and 8
    ''' rows, indexes 7, 6 and 5 are removed. If there are already that many rows or fewer, nothing
    ''' changes.
    ''' </summary>
    Private Sub RemoveUploadedRows(ByVal v_StartCount As Integer)
        While dtCapital.Rows.Count > v_StartCount
            dtCapital.Rows.RemoveAt(dtCapital.Rows.Count - 1)
        End While
    End Sub

    Private Sub LoadcmbcmbBatchCol()
        Try
            ' Lists distinct batch IDs with status 'S', leaving out the "N/A" placeholder.
            Dim dt As DataTable = FendarenServices.UtilityService.GetDynamicData("select distinct qBatchID from TmpCYDATRAWithdrawalProcess where Status = 'S' and qBatchID <> 'N/A' order by qBatchID")

            ' When the query returns no rows, the lookup keeps its previous columns and data
            ' source and no popup opens.
            If dt.Rows.Count > 0 Then
                cmbBatch.Properties.Columns.Clear()
                cmbBatch.Properties.Columns.Add(New LookUpColumnInfo("qBatchID", 100, "Batch Number"))
                cmbBatch.Properties.DisplayMember = "qBatchID"
                cmbBatch.Properties.ValueMember = "qBatchID"
                cmbBatch.Properties.DataSource = dt
                ' The popup opens right after reloading, so the user sees the fresh list at once.
                cmbBatch.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub cmbBatch_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbBatch.ButtonPressed
        ' Only the drop-down glyph button triggers a reload; other buttons on the editor do not.
        If e.Button.Kind = ButtonPredefines.Glyph Then LoadcmbcmbBatchCol()
    End Sub
    Private Sub cmbBatch_ProcessNewValue(sender As Object, e As EventArgs) Handles cmbBatch.ProcessNewValue
        LoadcmbcmbBatchCol()
    End Sub

    Private Sub LoadcmbcmbEnquiryBatchCol()
        Try
            ' The enquiry list covers batches with status 'S' or 'A'.
            Dim dt As DataTable = FendarenServices.UtilityService.GetDynamicData("select distinct qBatchID from TmpCYDATRAWithdrawalProcess where qBatchID <> 'N/A' and Status in ('S','A') order by qBatchID")

            If dt.Rows.Count > 0 Then
                cmbEnquiryBatch.Properties.Columns.Clear()
                cmbEnquiryBatch.Properties.Columns.Add(New LookUpColumnInfo("qBatchID", 100, "Batch Number"))
                cmbEnquiryBatch.Properties.DisplayMember = "qBatchID"
                cmbEnquiryBatch.Properties.ValueMember = "qBatchID"
                cmbEnquiryBatch.Properties.DataSource = dt
                cmbEnquiryBatch.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub cmbEnquiryBatch_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbEnquiryBatch.ButtonPressed
        If e.Button.Kind = ButtonPredefines.Glyph Then LoadcmbcmbEnquiryBatchCol()
    End Sub
    Private Sub cmbEnquiryBatch_ProcessNewValue(sender As Object, e As EventArgs) Handles cmbEnquiryBatch.ProcessNewValue
        LoadcmbcmbEnquiryBatchCol()
    End Sub

    Private Sub LoadcmbcmbPrintBatchCol()
        Try
            ' The print list covers batches with status 'T', sorted by batch ID in descending
            ' order.
            Dim dt As DataTable = FendarenServices.UtilityService.GetDynamicData("select distinct qBatchID from TmpCYDATRAWithdrawalProcess where qBatchID <> 'N/A' and Status = 'T' order by qBatchID desc")

            If dt.Rows.Count > 0 Then
                cmbPrintBatch.Properties.Columns.Clear()
                cmbPrintBatch.Properties.Columns.Add(New LookUpColumnInfo("qBatchID", 100, "Batch Number"))
                cmbPrintBatch.Properties.DisplayMember = "qBatchID"
                cmbPrintBatch.Properties.ValueMember = "qBatchID"
                cmbPrintBatch.Properties.DataSource = dt
                cmbPrintBatch.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub cmbPrintBatch_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbPrintBatch.ButtonPressed
        If e.Button.Kind = ButtonPredefines.Glyph Then LoadcmbcmbPrintBatchCol()
    End Sub
    Private Sub cmbPrintBatch_ProcessNewValue(sender As Object, e As EventArgs) Handles cmbPrintBatch.ProcessNewValue
        LoadcmbcmbPrintBatchCol()
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' The submission and validation tabs both call LoadGrid("N/A", "W") and differ only in
        ' button labels and tips, so Save and Remove act as Approve and Reject on the validation
        ' tab.
        If XtraTabControl1.SelectedTabPageIndex = 0 Then '============================================== SUBMISSION
            Initialize()
            LoadGrid("N/A", "W")
            btnSave.Text = MYLanguage.Btn_Save
            btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_Save)
            btnRemove.Text = MYLanguage.Btn_Remove
            btnRemove.SuperTip = GetSuperTips(MYLanguage.Stt_RemoveRow, MYLanguage.Stc_RemoveRow)
            btnSave.Enabled = True
            btnRemove.Enabled = True

            ' Processing, batch, report, cheque date and cheque number columns are hidden in the
            ' submission stage.
            gvProcessDate.Visible = False
            gvqBatchID.Visible = False
            gvReportDateOne.Visible = False
            gvReportDateTwo.Visible = False
            gvChequeDate.Visible = False
            gvChequeNo.Visible = False

        ElseIf XtraTabControl1.SelectedTabPageIndex = 1 Then '============================================ VALIDATION
            Initialize()
            LoadGrid("N/A", "W")
            btnSave.Text = MYLanguage.Btn_Approve
            btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Approve, MYLanguage.Stc_Approval)
            btnRemove.Text = MYLanguage.Btn_Reject
            btnRemove.SuperTip = GetSuperTips(MYLanguage.Stt_ConfirmReject, MYLanguage.Stc_ConfirmReject)
            btnSave.Enabled = True
            btnRemove.Enabled = True

            gvProcessDate.Visible = False
            gvqBatchID.Visible = False
            gvReportDateOne.Visible = False
            gvReportDateTwo.Visible = False
            gvChequeDate.Visible = False
            gvChequeNo.Visible = False

        ElseIf XtraTabControl1.SelectedTabPageIndex = 2 Then ' ======================================== PROCESSING

            ' The grid is unbound before Initialize and CreateTemporaryTable run, then bound again
            ' to dtCapital.
            gcCapital.DataSource = Nothing
            Initialize()
            CreateTemporaryTable()
            gcCapital.DataSource = dtCapital

            btnSave.Text = "Update Or Assign Batch"
            btnSave.SuperTip = GetSuperTips("Update or Upload", "Click to Udpdate or Upload selected requests to batch.")
            btnRemove.Text = MYLanguage.Btn_Remove
            btnRemove.SuperTip = GetSuperTips(MYLanguage.Stt_RemoveRow, MYLanguage.Stc_RemoveRow)
            btnSave.Enabled = True
            ' On the processing tab rows cannot be removed; only the batch update through Save is
            ' enabled.
            btnRemove.Enabled = False

            gvProcessDate.Visible = True
            ' The process date column is shown at position 4 next to the batch column.
            gvProcessDate.VisibleIndex = 4
            gvqBatchID.Visible = True
            gvReportDateOne.Visible = False
            gvReportDateTwo.Visible = False
            gvChequeDate.Visible = False
            gvChequeNo.Visible = False

        Else
            ' Any other tab clears the grid and disables both buttons.
            gcCapital.DataSource = Nothing
            btnSave.Enabled = False
            btnRemove.Enabled = False

            gvqBatchID.Visible = False
            gvReportDateOne.Visible = False
            gvReportDateTwo.Visible = False
            gvChequeDate.Visible = False
            gvChequeNo.Visible = False

        End If

    End Sub

End Class
