' Drives a withdrawal-request screen whose buttons switch tab pages and rebuild the shared
' dtCapital table from service rows through LoadGrid or LoadEditBatchGrid, then bind it to
' gcCapital. Both loaders map one-letter status codes to display text and may replace a FULL
' withdrawal's amount with a sum of fund account balances. btnSave_Click then works on that same
' table and picks its action from the current caption of btnSave: uploading pending rows,
' approving waiting rows, or confirming a batch. Column visibility is set after each load, so
' callers that need a column shown must set it after calling a loader.
Imports DevExpress.XtraEditors
Imports PelnoVik
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Transactions
Imports DevExpress.XtraPrinting
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl
    Private Sub btnNotification_Click(sender As Object, e As EventArgs) Handles btnNotification.Click
        ' Loads unbatched rows ("N/A") in status "S". The batch and process-date columns are shown
        ' after the call because LoadGrid hides gvqBatchID whenever it finds rows, and setting it
        ' afterwards overrides that.
        XtraTabControl1.SelectedTabPage = XtraTabPage3
        LoadGrid("N/A", "S")

        gvqBatchID.Visible = True
        gvqBatchID.VisibleIndex = 9

        gvProcessDate.Visible = True
        gvProcessDate.VisibleIndex = 4
    End Sub

    Private Sub btnNotifApproval_Click(sender As Object, e As EventArgs) Handles btnNotifApproval.Click
        XtraTabControl1.SelectedTabPage = XtraTabPage5
        ' Loads unbatched rows waiting in status "W", which LoadGrid labels "Waiting Approval".
        LoadGrid("N/A", "W")

        ' The captions come from MYLanguage, and btnSave_Click and btnRemove_Click compare them with
        ' the same MYLanguage text.
        btnSave.Text = MYLanguage.Btn_Approve
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Approve, MYLanguage.Stc_ApproveTransaction)

        btnRemove.Text = MYLanguage.Btn_Reject
        btnRemove.SuperTip = GetSuperTips(MYLanguage.Stt_ConfirmReject, MYLanguage.Stc_ConfirmReject)

        ' Both buttons are enabled here regardless of whether any rows were found.
        btnSave.Enabled = True
        btnRemove.Enabled = True

        ' LoadGrid does not touch gvProcessDate, so it is hidden here along with the batch,
        ' report-date and cheque columns.
        gvProcessDate.Visible = False
        gvqBatchID.Visible = False
        gvReportDateOne.Visible = False
        gvReportDateTwo.Visible = False
        gvChequeDate.Visible = False
        gvChequeNo.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds dtCapital from the rows matching qBatchID and v_sStatus, with every row unselected,
    ''' and binds it to gcCapital. Row status codes become text: "W" becomes "Waiting Approval";
    ''' "C1" and "C" both become "Request Rejected"; "P", "S", "U" and "T" get their own labels. A
    ''' code outside this set leaves the Status column unset.
    ''' </summary>
    Public Sub LoadGrid(qBatchID As String, v_sStatus As String)
        Try
            Dim dtTab As RS_CapitalService.DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            gcCapital.DataSource = Nothing
            dtTab = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchIDNStatus(qBatchID, v_sStatus)
            ' Called after the fetch and before any row is added, so each load starts dtCapital
            ' afresh.
            CreateTemporaryTable()
            ' With no rows, the grid stays cleared from the line above with an empty table behind
            ' it, and the input controls and column layout are left as they were.
            If dtTab.Rows.Count > 0 Then

                gcCapital.DataSource = Nothing

                For x = 0 To dtTab.Rows.Count - 1
                    Dim dr As DataRow = dtCapital.NewRow
                    ' Rows start unselected; ceSelectAll or the grid's Select column chooses them.
                    dr(dtCapital.Columns("Select")) = False
                    dr(dtCapital.Columns("qFundCode")) = dtTab(x).qFundCode
                    dr(dtCapital.Columns("FundName")) = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", dtTab(x).qFundCode, "")
                    dr(dtCapital.Columns("NotificationDate")) = dtTab(x).NotificationDate
                    ' GenFeeDate is used unless it equals the date literal 1-1-3000, in which case
                    ' ProcessDate is shown. The literal reads the same in day-month and month-day
                    ' order. For example, a GenFeeDate of 1-1-3000 shows ProcessDate instead.
                    If CDate(dtTab(x).GenFeeDate) <> CDate("1-1-3000") Then
                        dr(dtCapital.Columns("ProcessDate")) = dtTab(x).GenFeeDate
                    Else
                        dr(dtCapital.Columns("ProcessDate")) = CDate(dtTab(x).ProcessDate)
                    End If


                    dr(dtCapital.Columns("Amount")) = dtTab(x).GrossProceed
                    dr(dtCapital.Columns("Type")) = dtTab(x).Type
                    dr(dtCapital.Columns("Remark")) = dtTab(x).Remarks

                    If dtTab(x).Status = "W" Then
                        dr(dtCapital.Columns("Status")) = "Waiting Approval"
                    ElseIf dtTab(x).Status = "C1" Then
                        dr(dtCapital.Columns("Status")) = "Request Rejected"
                    ElseIf dtTab(x).Status = "P" Then
                        dr(dtCapital.Columns("Status")) = "Waiting Stock Sold Off"
                    ElseIf dtTab(x).Status = "S" Then
                        dr(dtCapital.Columns("Status")) = "Stock Sold Off"
                    ElseIf dtTab(x).Status = "C" Then
                        dr(dtCapital.Columns("Status")) = "Request Rejected"
                    ElseIf dtTab(x).Status = "U" Then
                        dr(dtCapital.Columns("Status")) = "Transaction Uploaded"
                    ElseIf dtTab(x).Status = "T" Then
                        dr(dtCapital.Columns("Status")) = "Completed"
                    End If

                    dr(dtCapital.Columns("qTempTrnID")) = dtTab(x).qTempTrnID
                    dr(dtCapital.Columns("qBatchID")) = dtTab(x).qBatchID

                    dr(dtCapital.Columns("ExpMngFee")) = dtTab(x).ExpMngFee
                    dr(dtCapital.Columns("ExpPerformanceFee")) = dtTab(x).ExpPerformanceFee
                    dr(dtCapital.Columns("ExpBankCharges")) = dtTab(x).ExpBankCharges

                    dr(dtCapital.Columns("ReportDateOne")) = dtTab(x).ReportDateOne
                    dr(dtCapital.Columns("ReportDateTwo")) = dtTab(x).ReportDateTwo

                    dr(dtCapital.Columns("ChequeNo")) = dtTab(x).ChequeNo
                    dr(dtCapital.Columns("ChequeDate")) = dtTab(x).ChequeDate

                    ' The test uses the requested status parameter, not the row's own status. When
                    ' the screen was loaded for "S", each FULL row's GrossProceed is replaced by
                    ' the balance sum computed below.
                    If dtTab(x).Type = "FULL" AndAlso v_sStatus = "S" Then
                        Dim dAmt As Double = 0
                        Dim dtTrans As New RS_JALVIVIK.DsProGenBo.sp_AccountMovementDataTable
                        ' Account movement for this single fund, taken from dtBoBizDateCycle2 to
                        ' the same date, for the current company.
                        dtTrans = FendarenServices.RadarPortFolioService.AccountMovement(dtBoBizDateCycle2, dtBoBizDateCycle2, dtTab(x).qFundCode, dtTab(x).qFundCode, g_CurrentCompanyID)
                        For Each dr2 As DataRow In dtTrans.Rows
                            ' Keeps only the last six characters of GLCode. For example,
                            ' "001234567" (9 chars) has 3 removed, leaving "234567", which starts
                            ' with "2" and is counted. A GLCode shorter than six characters gives
                            ' a negative count to Remove, which throws and ends the load through
                            ' the handler below.
                            Dim sGLCode As String = dr2("GLCode").ToString.Remove(0, dr2("GLCode").ToString.Length - 6)
                            ' Only codes whose six-digit tail starts with 2, 3 or 5 add their
                            ' EndBal. Others, such as "123456", are skipped.
                            If sGLCode.StartsWith("2") OrElse sGLCode.StartsWith("3") OrElse sGLCode.StartsWith("5") Then
                                dAmt += dr2("EndBal")
                            End If
                        Next
                        dr(dtCapital.Columns("Amount")) = dAmt
                    End If

                    dtCapital.Rows.Add(dr)
                Next
                ' Bound only after every row is added, so the grid is not refreshed once per row.
                gcCapital.DataSource = dtCapital
                gvCapital.BestFitColumns()
                ' Entry controls are enabled only when rows were found. With no rows they keep
                ' whatever state they had.
                cmbFundCode.Enabled = True
                dtpNotificationDate.Enabled = True
                txtAmount.Enabled = True
                rgType.Enabled = True
                txtRemark.Enabled = True
                btnToGrid.Enabled = True
                btnBatchUpload.Enabled = True

                gvSelect.Visible = True
                gvSelect.VisibleIndex = 0

                ' Hides the batch column by default. btnNotification_Click and btnLoadAllS_Click
                ' show it again after calling here.
                gvqBatchID.Visible = False
                gvReportDateOne.Visible = False
                gvReportDateTwo.Visible = False
                gvChequeDate.Visible = False
                gvChequeNo.Visible = False
            End If
        Catch ex As Exception
            ' The policy decides whether to rethrow. When it returns False, the error is swallowed
            ' and the grid may be left half-built.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds an editing view for one batch. The batch's own rows come first, preselected, followed
    ''' by every unbatched "S" row, unselected, so the user can see which rows may be added to the
    ''' batch. Status labels differ from LoadGrid: "P" is "Processing" and "C" is "Unable to
    ''' Confirm", while "W" and "C1" get no label.
    ''' </summary>
    Public Sub LoadEditBatchGrid(qBatchID As String)
        Try
            Dim dtTab As RS_CapitalService.DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim dtTab2 As RS_CapitalService.DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            gcCapital.DataSource = Nothing
            dtTab = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchID(qBatchID)
            ' If the batch has no rows, nothing is rebuilt. The grid stays cleared and the
            ' unbatched "S" rows are not loaded either.
            If dtTab.Rows.Count > 0 Then
                ' Unlike LoadGrid, the table is recreated only when the batch has rows.
                CreateTemporaryTable()
                For x = 0 To dtTab.Rows.Count - 1
                    Dim dr As DataRow = dtCapital.NewRow
                    ' Rows already in the batch start selected, so saving again keeps them unless
                    ' the user clears them.
                    dr(dtCapital.Columns("Select")) = True
                    dr(dtCapital.Columns("qFundCode")) = dtTab(x).qFundCode
                    dr(dtCapital.Columns("FundName")) = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", dtTab(x).qFundCode, "")
                    dr(dtCapital.Columns("NotificationDate")) = dtTab(x).NotificationDate
                    If CDate(dtTab(x).GenFeeDate) <> CDate("1-1-3000") Then
                        dr(dtCapital.Columns("ProcessDate")) = dtTab(x).GenFeeDate
                    Else
                        dr(dtCapital.Columns("ProcessDate")) = CDate(dtTab(x).ProcessDate)
                    End If


                    dr(dtCapital.Columns("Amount")) = dtTab(x).GrossProceed
                    dr(dtCapital.Columns("Type")) = dtTab(x).Type
                    dr(dtCapital.Columns("Remark")) = dtTab(x).Remarks

                    If dtTab(x).Status = "P" Then
                        dr(dtCapital.Columns("Status")) = "Processing"
                    ElseIf dtTab(x).Status = "S" Then
                        dr(dtCapital.Columns("Status")) = "Stock Sold Off"
                    ElseIf dtTab(x).Status = "C" Then
                        dr(dtCapital.Columns("Status")) = "Unable to Confirm"
                    ElseIf dtTab(x).Status = "U" Then
                        dr(dtCapital.Columns("Status")) = "Transaction Uploaded"
                    ElseIf dtTab(x).Status = "T" Then
                        dr(dtCapital.Columns("Status")) = "Completed"
                    End If

                    dr(dtCapital.Columns("qTempTrnID")) = dtTab(x).qTempTrnID
                    dr(dtCapital.Columns("qBatchID")) = dtTab(x).qBatchID

                    dr(dtCapital.Columns("ExpMngFee")) = dtTab(x).ExpMngFee
                    dr(dtCapital.Columns("ExpPerformanceFee")) = dtTab(x).ExpPerformanceFee
                    dr(dtCapital.Columns("ExpBankCharges")) = dtTab(x).ExpBankCharges

                    dr(dtCapital.Columns("ReportDateOne")) = dtTab(x).ReportDateOne
                    dr(dtCapital.Columns("ReportDateTwo")) = dtTab(x).ReportDateTwo

                    dr(dtCapital.Columns("ChequeNo")) = dtTab(x).ChequeNo
                    dr(dtCapital.Columns("ChequeDate")) = dtTab(x).ChequeDate

                    ' Here the FULL recalculation depends on each row's own status, not on a
                    ' parameter.
                    If dtTab(x).Type = "FULL" AndAlso dtTab(x).Status = "S" Then
                        Dim dAmt As Double = 0
                        Dim dtTrans As New RS_JALVIVIK.DsProGenBo.sp_AccountMovementDataTable
                        dtTrans = FendarenServices.RadarPortFolioService.AccountMovement(dtBoBizDateCycle2, dtBoBizDateCycle2, dtTab(x).qFundCode, dtTab(x).qFundCode, g_CurrentCompanyID)
                        For Each dr2 As DataRow In dtTrans.Rows
                            Dim sGLCode As String = dr2("GLCode").ToString.Remove(0, dr2("GLCode").ToString.Length - 6)
                            If sGLCode.StartsWith("2") OrElse sGLCode.StartsWith("3") OrElse sGLCode.StartsWith("5") Then
                                dAmt += dr2("EndBal")
                            End If
                        Next
                        dr(dtCapital.Columns("Amount")) = dAmt
                    End If

                    dtCapital.Rows.Add(dr)
                Next

                ' Appends the unbatched "S" rows, the same set btnLoadAllS_Click shows, after the
                ' batch's rows.
                dtTab2 = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchIDNStatus("N/A", "S")
                If dtTab2.Rows.Count > 0 Then

                    For x = 0 To dtTab2.Rows.Count - 1
                        Dim dr As DataRow = dtCapital.NewRow
                        dr(dtCapital.Columns("Select")) = False
                        dr(dtCapital.Columns("qFundCode")) = dtTab2(x).qFundCode
                        dr(dtCapital.Columns("FundName")) = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", dtTab2(x).qFundCode, "")
                        dr(dtCapital.Columns("NotificationDate")) = dtTab2(x).NotificationDate
                        If CDate(dtTab2(x).GenFeeDate) <> CDate("1-1-3000") Then
                            dr(dtCapital.Columns("ProcessDate")) = dtTab2(x).GenFeeDate
                        Else
                            dr(dtCapital.Columns("ProcessDate")) = CDate(dtTab2(x).ProcessDate)
                        End If


                        dr(dtCapital.Columns("Amount")) = dtTab2(x).GrossProceed
                        dr(dtCapital.Columns("Type")) = dtTab2(x).Type
                        dr(dtCapital.Columns("Remark")) = dtTab2(x).Remarks

                        If dtTab2(x).Status = "P" Then
                            dr(dtCapital.Columns("Status")) = "Processing"
                        ElseIf dtTab2(x).Status = "S" Then
                            dr(dtCapital.Columns("Status")) = "Stock Sold Off"
                        ElseIf dtTab2(x).Status = "C" Then
                            dr(dtCapital.Columns("Status")) = "Unable to Confirm"
                        ElseIf dtTab2(x).Status = "U" Then
                            dr(dtCapital.Columns("Status")) = "Transaction Uploaded"
                        ElseIf dtTab2(x).Status = "T" Then
                            dr(dtCapital.Columns("Status")) = "Completed"
                        End If

                        dr(dtCapital.Columns("qTempTrnID")) = dtTab2(x).qTempTrnID
                        dr(dtCapital.Columns("qBatchID")) = dtTab2(x).qBatchID

                        dr(dtCapital.Columns("ExpMngFee")) = dtTab2(x).ExpMngFee
                        dr(dtCapital.Columns("ExpPerformanceFee")) = dtTab2(x).ExpPerformanceFee
                        dr(dtCapital.Columns("ExpBankCharges")) = dtTab2(x).ExpBankCharges

                        dr(dtCapital.Columns("ReportDateOne")) = dtTab2(x).ReportDateOne
                        dr(dtCapital.Columns("ReportDateTwo")) = dtTab2(x).ReportDateTwo

                        ' The same six-character GL tail rule as above, applied to the appended
                        ' rows.
                        If dtTab2(x).Type = "FULL" AndAlso dtTab2(x).Status = "S" Then
                            Dim dAmt As Double = 0
                            Dim dtTrans As New RS_JALVIVIK.DsProGenBo.sp_AccountMovementDataTable
                            dtTrans = FendarenServices.RadarPortFolioService.AccountMovement(dtBoBizDateCycle2, dtBoBizDateCycle2, dtTab2(x).qFundCode, dtTab2(x).qFundCode, g_CurrentCompanyID)
                            For Each dr2 As DataRow In dtTrans.Rows
                                Dim sGLCode As String = dr2("GLCode").ToString.Remove(0, dr2("GLCode").ToString.Length - 6)
                                If sGLCode.StartsWith("2") OrElse sGLCode.StartsWith("3") OrElse sGLCode.StartsWith("5") Then
                                    dAmt += dr2("EndBal")
                                End If
                            Next
                            dr(dtCapital.Columns("Amount")) = dAmt
                        End If

                        dtCapital.Rows.Add(dr)
                    Next

                End If
                gcCapital.DataSource = dtCapital
                gvCapital.BestFitColumns()
                cmbFundCode.Enabled = True
                dtpNotificationDate.Enabled = True
                txtAmount.Enabled = True
                rgType.Enabled = True
                txtRemark.Enabled = True
                btnToGrid.Enabled = True
                btnBatchUpload.Enabled = True

                gvSelect.Visible = True
                gvSelect.VisibleIndex = 0

                ' The batch column stays visible here so batched and unbatched rows can be told
                ' apart.
                gvqBatchID.Visible = True
                gvqBatchID.VisibleIndex = 8

                gvReportDateOne.Visible = False
                gvReportDateTwo.Visible = False
                gvChequeDate.Visible = False
                gvChequeNo.Visible = False
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Opens FormCYDATRAWithdrawalProcess for the chosen enquiry batch with mode 1.
    ''' btnChecker_Click opens the same form with 2.
    ''' </summary>
    Private Sub btnFRXMYR_Click(sender As Object, e As EventArgs) Handles btnFRXMYR.Click
        If cmbEnquiryBatch.Text <> "" Then
            Dim form2 As FormCYDATRAWithdrawalProcess = New FormCYDATRAWithdrawalProcess(cmbEnquiryBatch.Text, 1)
            ' ShowDialog blocks, so the wait cursor stays until the dialog closes.
            Cursor = Cursors.WaitCursor
            form2.ShowDialog()
            Cursor = Cursors.Default

            ' After the dialog closes, the enquiry selection and grid are reset, so the next run
            ' needs a new batch pick.
            cmbEnquiryBatch.SetMyValue("")
            gcCapital.DataSource = Nothing

            gvSelect.Visible = False

            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
        Else
            ' No dialog opens without a batch ID.
            MessageBox.Show("Please select Batch ID before process withdrawal.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub btnChecker_Click(sender As Object, e As EventArgs) Handles btnChecker.Click
        If cmbEnquiryBatch.Text <> "" Then
            ' Same flow as btnFRXMYR_Click, but the form receives mode 2.
            Dim form2 As FormCYDATRAWithdrawalProcess = New FormCYDATRAWithdrawalProcess(cmbEnquiryBatch.Text, 2)
            Cursor = Cursors.WaitCursor
            form2.ShowDialog()
            Cursor = Cursors.Default
            cmbEnquiryBatch.SetMyValue("")
            gcCapital.DataSource = Nothing

            gvSelect.Visible = False

            gvProcessDate.Visible = True
            gvProcessDate.VisibleIndex = 4
        Else
            MessageBox.Show("Please select Batch ID before process withdrawal.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub btnLoadAllS_Click(sender As Object, e As EventArgs) Handles btnLoadAllS.Click
        ' Resets cmbBatch so that a later batch confirmation in btnSave_Click allocates a new
        ' batch number instead of reusing the last one.
        cmbBatch.SetMyValue("")
        LoadGrid("N/A", "S")

        gvqBatchID.Visible = True
        gvqBatchID.VisibleIndex = 9

        gvProcessDate.Visible = True
        gvProcessDate.VisibleIndex = 4
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The branch is picked by the button caption, compared with the MYLanguage text it was
            ' set from. Any other caption runs the batch-confirmation branch.
            If btnSave.Text = MYLanguage.Btn_Save Then
                ' First pass over "Pending" rows. A row is cancelled when the server lookup for
                ' the same fund in status S or A returns anything but "0". Each cancellation adds
                ' to lCount.
                Dim lCount As Integer = 0
                For x As Integer = 0 To dtCapital.Rows.Count - 1
                    If dtCapital.AsEnumerable.ElementAtOrDefault(x)("Status") = "Pending" Then
                        Dim sCheck As String = FendarenServices.UtilityService.GetDesc("Type", "TmpCYDATRAWithdrawalProcess", "qFundCode", dtCapital.AsEnumerable.ElementAtOrDefault(x)("qFundCode"), " and Status in ('S','A')")
                        If sCheck <> "0" Then
                            dtCapital.AsEnumerable.ElementAtOrDefault(x)("Status") = "Cancelled (Existing processing request)"
                            lCount += 1
                        End If
                    End If
                    ' Every later pending row with the same fund as row x is cancelled, even when
                    ' row x is not pending or was just cancelled above. For example, with pending
                    ' rows 0, 1 and 2 where rows 0 and 2 share a fund, row 2 becomes "Cancelled
                    ' (Same fund)" and row 0 stays "Pending".
                    For z As Integer = x + 1 To dtCapital.Rows.Count - 1
                        If dtCapital.AsEnumerable.ElementAtOrDefault(z)("Status") = "Pending" Then
                            If dtCapital.AsEnumerable.ElementAtOrDefault(x)("qFundCode") = dtCapital.AsEnumerable.ElementAtOrDefault(z)("qFundCode") Then
                                dtCapital.AsEnumerable.ElementAtOrDefault(z)("Status") = "Cancelled (Same fund)"
                                lCount += 1
                            End If
                        End If
                    Next
                Next

                ' Cancelled rows stay in the table with their new status. The user is told the
                ' count before deciding whether to upload.
                If lCount > 0 Then
                    MessageBox.Show("System cancelled " & lCount.ToString & " requests." & vbNewLine &
                                    "User may continue to upload the others.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If


                If MessageBox.Show(MYLanguage.Str_AreYouSureToUploadAll, MYLanguage.Str_AreYouSure, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    Dim lResult As Integer = 0
                    Call ShowWaitForm(True)
                    ' The whole table goes to the service, including cancelled rows. On a False
                    ' result, the error message is followed by the saved message below, both
                    ' showing lResult.
                    If Not FendarenServices.CapitalService.UploadCYDATRAWithdrawal(dtCapital, lResult) Then
                        MessageBox.Show(lResult.ToString + " records uploaded. But others failed.", MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                    ' Rebinds so the grid shows the statuses as they are after the upload.
                    gcCapital.DataSource = dtCapital
                    Call ShowWaitForm(False)
                    MessageBox.Show(lResult.ToString + " " + MYLanguage.Str_RecordSaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                End If
            ElseIf btnSave.Text = MYLanguage.Btn_Approve Then
                ' The whole table is passed with "P". Reloading "W" afterwards shows only the
                ' requests that are still waiting.
                If MessageBox.Show("Are you sure to APPROVE selected request?", "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                    ShowWaitForm(True)
                    FendarenServices.CapitalService.WithdrawalRequestApproveReject(dtCapital, "P")
                    LoadGrid("N/A", "W")
                    ShowWaitForm(False)
                    MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' With no batch chosen, the new number is the largest existing numeric batch ID
                ' plus one. For example, if batches "7" and "12" exist, the lookup returns 12 and
                ' the new batch is 13. A non-numeric cmbBatch text makes CInt throw, which goes to
                ' the handler below.
                Dim sBatchID As Integer = 0
                If cmbBatch.Text = "" Then
                    sBatchID = CInt(FendarenServices.UtilityService.GetDesc("TOP 1 qBatchID", "TmpCYDATRAWithdrawalProcess", "1", "1", " and qBatchID <> 'N/A' order by ABS(qBatchID) desc")) + 1
                Else
                    sBatchID = CInt(cmbBatch.Text)
                End If
                FendarenServices.CapitalService.CYDATRAWithdrawalBatchConfirmation(dtCapital, sBatchID.ToString)
                MessageBox.Show("Batch " & sBatchID.ToString & " confirmed.", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Reopens the confirmed batch in the editing view, with its rows selected and the
                ' remaining unbatched "S" rows listed after them.
                Call LoadEditBatchGrid(sBatchID.ToString)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sets Select on every row to match the checkbox. With an empty table nothing changes.
    ''' </summary>
    Private Sub ceSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles ceSelectAll.CheckedChanged
        If dtCapital.Rows.Count > 0 Then
            If ceSelectAll.Checked = False Then
                For x As Integer = 0 To dtCapital.Rows.Count - 1
                    dtCapital.AsEnumerable.ElementAtOrDefault(x)("Select") = False
                Next
            Else
                For x As Integer = 0 To dtCapital.Rows.Count - 1
                    dtCapital.AsEnumerable.ElementAtOrDefault(x)("Select") = True
                Next
            End If
        End If
    End Sub
End Class
