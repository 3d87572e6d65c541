' Loads one withdrawal batch into a grid, lets users generate fees, approve or reject requests,
' recalculate bank charges and exchange amounts, upload the final result, update report dates and
' export a request summary to Excel. The constructor's mode picks which tab pages are visible and
' how LoadGrid fetches and computes rows. Every grid tab works on the single dtCapital table,
' which LoadGrid rebuilds on each call and which every service call receives whole. Tab switches,
' buttons and the fee and rate editors all go back through LoadGrid or edit dtCapital rows
' directly, so later actions always act on the latest rebuilt table.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports Microsoft.Office.Interop
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

Public Class FormCYDATRAWithdrawalProcess

    ''' <summary>
    ''' Batch number for every service call and the panel caption; while it is empty the Generate
    ''' Fees button does nothing.
    ''' </summary>
    Private GlobalBatchNum As String = ""
    ''' <summary>
    ''' Both business dates are read once when the form is built and are not refreshed; the cycle 2
    ''' date is the default cheque date and the limit in the end-of-day check.
    ''' </summary>
    Private dtBoBizDateCycle1 As Date = FendarenServices.UtilityService.GetBoBizDate(0, 0)
    Private dtBoBizDateCycle2 As Date = FendarenServices.UtilityService.GetBoBizDate(1, 0)
    ''' <summary>
    ''' Starts as an empty table so row counts read before the first load are zero;
    ''' CreateTemporaryTable replaces it on every LoadGrid call.
    ''' </summary>
    Private dtCapital As New DataTable
    ''' <summary>
    ''' True only while the constructor sets tab visibility, so the page-change handler does not
    ''' start extra loads during setup.
    ''' </summary>
    Private openForm As Boolean = False
    ''' <summary>
    ''' One lookup editor shared by every PaymentMode cell; the constructor fills its list and
    ''' gvCapital_CustomRowCellEdit attaches it.
    ''' </summary>
    Dim riPaymentMode As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' Gives each PaymentMode cell the shared lookup editor so the user picks from the fixed list
    ''' instead of typing free text.
    ''' </summary>
    Private Sub gvCapital_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles gvCapital.CustomRowCellEdit
        Try
            If e.Column.FieldName = "PaymentMode" Then
                e.RepositoryItem = riPaymentMode
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mode 1 opens the fee tab and the upload tab, mode 2 opens the checker tab and mode 4 opens
    ''' the edit tab; the grid is loaded once with the same mode before the tabs change.
    ''' </summary>
    Public Sub New(v_sBatchNum As String, v_sMode As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        GlobalBatchNum = v_sBatchNum
        ' The batch number has to be set first because ApplyUIText puts it in the panel caption,
        ' and ApplyUIText has to run before LoadGrid because it sets the rate and charge defaults
        ' that LoadGrid uses.
        ApplyUIText()
        LoadGrid(v_sMode)
        ' Changing PageVisible and SelectedTabPage can raise SelectedPageChanged; with this flag
        ' set, the handler skips its reload, so the grid loaded just above is not fetched a second
        ' time.
        openForm = True

        If v_sMode = 1 Then
            XtraTabPage1.PageVisible = True
            XtraTabPage2.PageVisible = False
            XtraTabPage3.PageVisible = True
            XtraTabPage4.PageVisible = False
            XtraTabControl1.SelectedTabPage = XtraTabPage1

        ElseIf v_sMode = 2 Then
            XtraTabPage1.PageVisible = False
            XtraTabPage2.PageVisible = True
            XtraTabPage3.PageVisible = False
            XtraTabPage4.PageVisible = False
            XtraTabControl1.SelectedTabPage = XtraTabPage2

        ElseIf v_sMode = 4 Then
            XtraTabPage1.PageVisible = False
            XtraTabPage2.PageVisible = False
            XtraTabPage3.PageVisible = False
            XtraTabPage4.PageVisible = True
            XtraTabControl1.SelectedTabPage = XtraTabPage4
        End If

        openForm = False

        'load Payment Mode PaymentMode
        Dim dtCAPMG As New DataTable
        ' Builds the fixed list of payment modes as a single-column table; the same column serves
        ' as display and value member, so the text shown is also the value stored in the row.
        Dim Col As DataColumn = New DataColumn("PaymentMode", GetType(System.String))
        dtCAPMG.Columns.Add(Col)

        Dim r As DataRow = dtCAPMG.NewRow
        r("PaymentMode") = "N/A"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Cash"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Cheques/Banker cheques/Bank drafts"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Telegraphic transfers"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Online transfers - Direct debit/Duit Now/IBG/QR Code"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Online transfers - Regular Savings Plan/Standing instructions"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "EPF-MIS"
        dtCAPMG.Rows.Add(r)

        r = dtCAPMG.NewRow
        r("PaymentMode") = "Credit Card"
        dtCAPMG.Rows.Add(r)

        ' The list is attached after LoadGrid, so it only takes effect for cells drawn after the
        ' constructor finishes.
        riPaymentMode.DataSource = dtCAPMG
        riPaymentMode.DisplayMember = "PaymentMode"
        riPaymentMode.ValueMember = "PaymentMode"

    End Sub
    ''' <summary>
    ''' Sets captions, tooltips and default input values. In LoadGrid these defaults give bank
    ''' charges of 33 USD and 5 MYR across the batch and a rate of 4 for every currency.
    ''' </summary>
    Private Sub ApplyUIText()
        DockPanel1.Text = "Batch " & GlobalBatchNum
        btnGenFee.Text = "Generate Fees"
        btnUploadWithdrawal.Text = "Upload Final Result"
        btnRefresh.Text = "Refresh Calculation"
        btnReport.Text = "Print Report"

        btnGenFee.SuperTip = ModClientUtility.GetSuperTips("Generate Fee and Charge", "Click to generate Fee and Charge, please confirm the Accounting Date before generate.")
        btnUploadWithdrawal.SuperTip = ModClientUtility.GetSuperTips("Upload Withdrawal", "Click to upload withdrawal and bank charges.")
        btnRefresh.SuperTip = ModClientUtility.GetSuperTips("Refresh Grid", "Click to refresh calculation with charges and exchange rate.")
        btnReport.SuperTip = ModClientUtility.GetSuperTips("Print Report", "Click to print report to excel.")

        ' Setting the counter and bank rates fires their change handlers, which overwrite the
        ' client rate; because the client rate is set last, all three end at exactly 4.
        ceCounterRate.EditValue = 4
        ceBankRate.EditValue = 4
        ceClientRate.EditValue = 4

        ceUSDCharges.EditValue = 33
        ceMYRCharges.EditValue = 5

        teFRXGain.Text = "0"
    End Sub

    ''' <summary>
    ''' Fetches the batch rows for the given mode and copies them into a fresh dtCapital. Unless the
    ''' mode is 4, it then spreads the bank charges across the rows and recomputes gross, net and
    ''' MYR amounts and the forex gain, and finally binds the grid and sets column visibility.
    ''' </summary>
    Sub LoadGrid(v_sMode As Integer)
        Try
            ShowWaitForm(True)

            ' The grid is unbound first. If the fetch returns no rows it stays unbound, and
            ' gridviewMode is not called.
            gcCapital.DataSource = Nothing
            Dim dtCapitalTemp As RS_CapitalService.DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable

            'v_sMode
            '1. Open Form 
            '2. Click Upload Tab ( With Calculation )
            '3. Refresh button ( With Calculation )
            '4. Edit button ( To Edit Bank Charges and Forex MYR )

            If v_sMode = 3 Then
                ' Mode 3 fetches rows with status "A" and mode 2 rows with status "S"; modes 1 and
                ' 4 fetch the whole batch regardless of status.
                dtCapitalTemp = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchIDNStatus(GlobalBatchNum, "A")
            ElseIf v_sMode = 2 Then
                dtCapitalTemp = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchIDNStatus(GlobalBatchNum, "S")
            Else
                dtCapitalTemp = FendarenServices.CapitalService.GetCYDATRAWithdrawalByBatchID(GlobalBatchNum)
            End If

            Dim dr As DataRow

            ' Starts from an empty table each time, so repeated loads replace rows instead of
            ' adding to them.
            CreateTemporaryTable()
            If dtCapitalTemp.Rows.Count > 0 Then
                For i As Integer = 0 To dtCapitalTemp.Rows.Count - 1
                    dr = dtCapital.NewRow
                    dr(dtCapital.Columns("Select")) = False
                    dr(dtCapital.Columns("qFundCode")) = dtCapitalTemp(i).qFundCode
                    dr(dtCapital.Columns("Type")) = dtCapitalTemp(i).Type
                    dr(dtCapital.Columns("FundName")) = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", dtCapitalTemp(i).qFundCode, "")
                    dr(dtCapital.Columns("NotificationDate")) = dtCapitalTemp(i).NotificationDate
                    ' When GenFeeDate holds a date other than the 1-1-3000 value, it is shown as
                    ' the process date; otherwise the stored ProcessDate is kept. The end-of-day
                    ' check and the FULL balance lookup both read this column.
                    If dtCapitalTemp(i).GenFeeDate <> "1-1-3000" Then
                        dr(dtCapital.Columns("ProcessDate")) = dtCapitalTemp(i).GenFeeDate
                    Else
                        dr(dtCapital.Columns("ProcessDate")) = dtCapitalTemp(i).ProcessDate
                    End If

                    dr(dtCapital.Columns("qTempTrnID")) = dtCapitalTemp(i).qTempTrnID
                    dr(dtCapital.Columns("qBatchID")) = dtCapitalTemp(i).qBatchID
                    dr(dtCapital.Columns("PureGrossAmount")) = dtCapitalTemp(i).GrossProceed
                    dr(dtCapital.Columns("ExpMngFee")) = dtCapitalTemp(i).ExpMngFee
                    dr(dtCapital.Columns("ExpPerformanceFee")) = dtCapitalTemp(i).ExpPerformanceFee
                    ' This first gross figure is gross proceeds less both fees; unless the mode is
                    ' 4, the recalculation below overwrites it.
                    dr(dtCapital.Columns("GrossAmount")) = dtCapitalTemp(i).GrossProceed - dtCapitalTemp(i).ExpMngFee - dtCapitalTemp(i).ExpPerformanceFee

                    dr(dtCapital.Columns("ExpBankCharges")) = dtCapitalTemp(i).ExpBankCharges
                    dr(dtCapital.Columns("Amount")) = dtCapitalTemp(i).NetProceed
                    dr(dtCapital.Columns("NetAmountMYR")) = dtCapitalTemp(i).NetAmountMYR
                    dr(dtCapital.Columns("ExpBankChargesMYR")) = dtCapitalTemp(i).ExpBankChargesMYR

                    dr(dtCapital.Columns("PaymentMode")) = dtCapitalTemp(i).PaymentMode

                    ' New rows get a blank cheque number and the cycle 2 business date; only mode
                    ' 4 keeps the stored cheque values. The DataTable column lookup is
                    ' case-insensitive, so "chequeDate" finds the ChequeDate column.
                    dr(dtCapital.Columns("ChequeNo")) = ""
                    dr(dtCapital.Columns("chequeDate")) = dtBoBizDateCycle2
                    dr(dtCapital.Columns("Remark")) = dtCapitalTemp(i).Remarks
                    dr(dtCapital.Columns("ReportDateOne")) = dtCapitalTemp(i).ReportDateOne


                    ' Only edit mode keeps the stored cheque number and date, so the user can
                    ' review and change them.
                    If v_sMode = 4 Then
                        dr(dtCapital.Columns("ChequeNo")) = dtCapitalTemp(i).ChequeNo
                        dr(dtCapital.Columns("chequeDate")) = dtCapitalTemp(i).ChequeDate
                    End If

                    dtCapital.Rows.Add(dr)

                Next

                ' Edit mode keeps the stored charges and amounts as they are; every other mode
                ' recalculates them from the current inputs.
                If v_sMode <> 4 Then
                    Dim i_sTtlAmount As Double = 0
                    Dim i_sChargesUSD As Double = 0
                    Dim i_sChargesUSDUpdated As Double = 0
                    Dim i_sChargesMYR As Double = 0
                    Dim i_sChargesMYRUpdated As Double = 0
                    Dim i_sTtlFRXAmount As Double = 0

                    If dtCapital.Rows.Count > 0 Then
                        ' Each row gets an equal share of the batch total, rounded to cents, and
                        ' the full totals are kept as running remainders. With three rows and 5
                        ' MYR, each share is 1.67.
                        i_sChargesUSD = Math.Round(ceUSDCharges.EditValue / dtCapital.Rows.Count, 2)
                        i_sChargesUSDUpdated = Math.Round(ceUSDCharges.EditValue, 2)

                        i_sChargesMYR = Math.Round(ceMYRCharges.EditValue / dtCapital.Rows.Count, 2)
                        i_sChargesMYRUpdated = Math.Round(ceMYRCharges.EditValue, 2)
                    End If

                    For i As Integer = 0 To dtCapital.Rows.Count - 1

                        Dim PureMFPF As Double = 0
                        ' A FULL row's amount comes from account balances rather than from the
                        ' stored proceeds. End balances are added up for movements on the process
                        ' date whose GL code, in its last six characters, starts with 2, 3 or 5.
                        If dtCapital(i)("Type") = "FULL" Then
                            Dim dtGetFund As New RS_JALVIVIK.DsProGenBo.sp_AccountMovementDataTable
                            dtGetFund = FendarenServices.RadarPortFolioService.AccountMovement(dtCapital(i)("ProcessDate"), dtCapital(i)("ProcessDate"), dtCapital(i)("qFundCode"), dtCapital(i)("qFundCode"), g_CurrentCompanyID)
                            For Each drGetFund As DataRow In dtGetFund.Rows
                                ' Keeps the last six characters of the GL code, so "1002300150"
                                ' becomes "300150" and is counted. A code shorter than six
                                ' characters makes Remove throw, and the outer handler catches it.
                                Dim _sLookUpCode As String = drGetFund("GLCode").ToString.Remove(0, drGetFund("GLCode").ToString.Length - 6)
                                If _sLookUpCode.StartsWith("2") OrElse _sLookUpCode.StartsWith("3") OrElse _sLookUpCode.StartsWith("5") Then
                                    PureMFPF += drGetFund("EndBal")
                                End If
                            Next
                        End If

                        ' The last row takes whatever remains, so the shares add up exactly to the
                        ' total. With 5 MYR over three rows the remainder goes 5.00, 3.33, 1.66,
                        ' so the rows get 1.67, 1.67 and 1.66.
                        If i = (dtCapital.Rows.Count - 1) Then
                            dtCapital(i)("ExpBankCharges") = i_sChargesUSDUpdated
                            dtCapital(i)("ExpBankChargesMYR") = i_sChargesMYRUpdated
                        Else
                            dtCapital(i)("ExpBankCharges") = i_sChargesUSD
                            dtCapital(i)("ExpBankChargesMYR") = i_sChargesMYR

                            i_sChargesUSDUpdated = Math.Round(i_sChargesUSDUpdated - i_sChargesUSD, 2)
                            i_sChargesMYRUpdated = Math.Round(i_sChargesMYRUpdated - i_sChargesMYR, 2)

                        End If

                        ' For FULL rows the summed balance becomes the gross after fees, and
                        ' adding the fees back gives the request amount. Other rows subtract the
                        ' fees from the stored request amount. In both cases Amount equals
                        ' GrossAmount less the USD bank charge.
                        If dtCapital(i)("Type") = "FULL" Then
                            dtCapital(i)("PureGrossAmount") = Math.Round(PureMFPF + dtCapital(i)("ExpMngFee") + dtCapital(i)("ExpPerformanceFee"), 2)
                            dtCapital(i)("GrossAmount") = Math.Round(PureMFPF, 2)
                            dtCapital(i)("Amount") = Math.Round(PureMFPF - dtCapital(i)("ExpBankCharges"), 2)
                        Else
                            dtCapital(i)("GrossAmount") = Math.Round(dtCapital(i)("PureGrossAmount") - dtCapital(i)("ExpMngFee") - dtCapital(i)("ExpPerformanceFee"), 2)
                            dtCapital(i)("Amount") = Math.Round(dtCapital(i)("PureGrossAmount") - dtCapital(i)("ExpBankCharges") - dtCapital(i)("ExpMngFee") - dtCapital(i)("ExpPerformanceFee"), 2)
                        End If

                        ' Net MYR is the USD amount converted at the client rate, less the MYR
                        ' charge share. For example, an amount of 974 at 4.25 less 1.67 gives
                        ' 4137.83.
                        dtCapital(i)("NetAmountMYR") = Math.Round((dtCapital(i)("Amount") * ceClientRate.EditValue) - dtCapital(i)("ExpBankChargesMYR"), 2)

                        i_sTtlAmount += dtCapital(i)("Amount")

                    Next

                    ' The forex gain is the batch's total net USD times the gap between client and
                    ' bank rates. For example, 10000 at rates 4.25 and 4.30 gives 500.
                    teFRXGain.Text = Math.Round(i_sTtlAmount * Math.Abs(ceClientRate.EditValue - ceBankRate.EditValue), 2)

                End If

                gcCapital.DataSource = dtCapital
                gvCapital.BestFitColumns()

                ' Column visibility is set only after binding, and only when rows were loaded.
                gridviewMode(v_sMode)

            End If

            ShowWaitForm(False)

        Catch ex As Exception
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides grid columns for each mode. Any column a branch does not mention keeps the
    ''' state left by earlier calls or by the designer, so the Remark column stays hidden once mode
    ''' 4 has hidden it, and mode 2 leaves Select as it was.
    ''' </summary>
    Private Sub gridviewMode(v_sMode As Integer)
        If v_sMode = 1 Then 'Open Form
            gvSelect.Visible = False
            gvExpBankCharges.Visible = False
            gvAmount.Visible = False
            gvExpBankChargesMYR.Visible = False
            gvNetAmountMYR.Visible = False
            gvPaymentMode.Visible = False
            gvChequeNo.Visible = False
            gvChequeDate.Visible = False
            gvReportDateOne.Visible = False

        ElseIf v_sMode = 2 Then 'Checker
            gvExpBankCharges.Visible = False
            gvAmount.Visible = False
            gvExpBankChargesMYR.Visible = False
            gvNetAmountMYR.Visible = False
            gvPaymentMode.Visible = False
            gvChequeNo.Visible = False
            gvChequeDate.Visible = False
            gvReportDateOne.Visible = False

        ElseIf v_sMode = 3 Then 'Upload
            gvSelect.Visible = False
            gvExpBankCharges.Visible = True
            gvAmount.Visible = True
            gvExpBankChargesMYR.Visible = True
            gvNetAmountMYR.Visible = True
            gvPaymentMode.Visible = True
            gvChequeNo.Visible = True
            gvChequeDate.Visible = True
            gvReportDateOne.Visible = False

            ' Sets a fixed order for the charge, amount and cheque columns, after the first nine
            ' visible positions.
            gvExpBankCharges.VisibleIndex = 9
            gvAmount.VisibleIndex = 10
            gvExpBankChargesMYR.VisibleIndex = 11
            gvNetAmountMYR.VisibleIndex = 12
            gvPaymentMode.VisibleIndex = 13
            gvChequeNo.VisibleIndex = 14
            gvChequeDate.VisibleIndex = 15

        ElseIf v_sMode = 4 Then 'Edit
            ' In edit mode, Amount, the payment and cheque columns and ReportDateOne are shown, so
            ' these values can be checked before btnUpdate sends the table.
            gvSelect.Visible = False
            gvExpBankCharges.Visible = False
            gvAmount.Visible = True
            gvExpBankChargesMYR.Visible = False
            gvNetAmountMYR.Visible = False
            gvPaymentMode.Visible = True
            gvChequeNo.Visible = True
            gvChequeDate.Visible = True
            gvRemark.Visible = False
            gvReportDateOne.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Defines the dtCapital schema. The column names must match the strings used by LoadGrid, the
    ''' report and the cell-change handler, and the table goes to the service calls in this shape.
    ''' </summary>
    Private Sub CreateTemporaryTable()
        Try

            ' Replacing the instance, rather than clearing it, means that after the reload the
            ' grid binds to a new table.
            dtCapital = New DataTable

            dtCapital.TableName = "dtCapital"
            dtCapital.Columns.Add("Select", GetType(Boolean))
            dtCapital.Columns.Add("qFundCode")
            dtCapital.Columns.Add("FundName")
            dtCapital.Columns.Add("Type")
            dtCapital.Columns.Add("NotificationDate", GetType(Date))
            dtCapital.Columns.Add("ProcessDate", GetType(Date))
            dtCapital.Columns.Add("qTempTrnID")
            dtCapital.Columns.Add("qBatchID")
            dtCapital.Columns.Add("PureGrossAmount", GetType(Decimal))
            dtCapital.Columns.Add("ExpMngFee", GetType(Decimal))
            dtCapital.Columns.Add("ExpPerformanceFee", GetType(Decimal))
            dtCapital.Columns.Add("GrossAmount", GetType(Decimal))
            dtCapital.Columns.Add("ExpBankCharges", GetType(Decimal))
            dtCapital.Columns.Add("Amount", GetType(Decimal))
            dtCapital.Columns.Add("ExpBankChargesMYR", GetType(Decimal))
            dtCapital.Columns.Add("NetAmountMYR", GetType(Decimal))
            dtCapital.Columns.Add("PaymentMode")
            dtCapital.Columns.Add("ChequeNo")
            dtCapital.Columns.Add("ChequeDate", GetType(Date))
            dtCapital.Columns.Add("Remark")
            dtCapital.Columns.Add("ReportDateOne", GetType(Date))

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks that end of day is done when needed, asks for confirmation, has the service generate
    ''' fee figures for the batch, reloads in mode 1 and warns about FULL rows that still have zero
    ''' fees.
    ''' </summary>
    Private Sub btnGenFee_Click(sender As Object, e As EventArgs) Handles btnGenFee.Click
        Try
            If GlobalBatchNum <> "" Then
                ' The setting is compared with the exact text "False"; any other value, including
                ' an empty result, lets generation go ahead.
                Dim i_sCheckEODDone As String = FendarenServices.UtilityService.GetDesc("S_Value", "_Setting", "S_Name", "EODFlagDC1", "")
                Dim i_sMaxProcessDate As Date = "1-1-1900"

                For i As Integer = 0 To dtCapital.Rows.Count - 1
                    ' Finds the latest process date in the grid, starting from 1-1-1900. An empty
                    ' grid leaves that start value, so the end-of-day check passes.
                    If dtCapital(i)("ProcessDate") > i_sMaxProcessDate Then
                        i_sMaxProcessDate = dtCapital(i)("ProcessDate")
                    End If
                Next

                ' Generation stops only when a process date falls on or after the cycle 2 business
                ' date and the end-of-day flag reads "False".
                If i_sMaxProcessDate >= dtBoBizDateCycle2 Then
                    If i_sCheckEODDone = "False" Then
                        MessageBox.Show("Stock Sold Off Date >= Cycle 2 business date and End of Day not done yet.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        Exit Sub
                    End If
                End If

                If MessageBox.Show("Are you sure to generate Fee?", "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then

                    ShowWaitForm(True)
                    ' The current table goes to the service as loaded, including rows not ticked
                    ' in Select.
                    Call FendarenServices.CapitalService.GenWithdrawalFigure(dtCapital, GlobalBatchNum)
                    ShowWaitForm(False)

                    ' The reload fetches the newly generated fees and recalculates, so the
                    ' zero-fee check below sees the fresh values.
                    LoadGrid(1)

                    If dtCapital.Rows.Count > 0 Then
                        Dim _sAlert As String = ""
                        For i As Integer = 0 To dtCapital.Rows.Count - 1
                            ' A FULL row whose management and performance fees are both zero after
                            ' generation is listed by fund code. Each code is followed by a comma,
                            ' including the last.
                            If dtCapital(i)("Type") = "FULL" AndAlso dtCapital(i)("ExpMngFee") = 0 AndAlso dtCapital(i)("ExpPerformanceFee") = 0 Then
                                _sAlert &= dtCapital(i)("qFundCode") & ","
                            End If
                        Next
                        If _sAlert = "" Then
                            MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            ' The warning comes first and the usual completion message follows it,
                            ' so the user sees both.
                            MessageBox.Show("Found full withdrawal funds with zero fees :" & vbCrLf & _sAlert, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                End If

            End If


        Catch ex As Exception
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refreshing reloads rows with status "A" and recalculates them with the current rates and
    ''' charges.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadGrid(3)
    End Sub

    Private Sub btnUploadWithdrawal_Click(sender As Object, e As EventArgs) Handles btnUploadWithdrawal.Click
        Try
            If MessageBox.Show("Are you sure to upload final result?", "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
                ShowWaitForm(True)
                ' The grid's current table is sent, including any hand-edited charges, together
                ' with the counter, treasury and client rates.
                Call FendarenServices.CapitalService.UploadCYDATRAWithdrawalFinal(dtCapital, ceCounterRate.EditValue, ceBankRate.EditValue, ceClientRate.EditValue, "", "")
                ShowWaitForm(False)
                MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes after a successful upload; on Cancel or an error it stays open.
                Me.Close()
            End If
        Catch ex As Exception
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The client rate becomes the counter rate plus half the gap between counter and bank rates,
    ''' to six decimals. For example, counter 4.20 and bank 4.30 give 4.25. The grid keeps its
    ''' values until the next recalculation.
    ''' </summary>
    Private Sub ceCounterRate_EditValueChanged(sender As Object, e As EventArgs) Handles ceCounterRate.EditValueChanged
        ceClientRate.EditValue = Math.Round((Math.Abs(ceCounterRate.EditValue - ceBankRate.EditValue) / 2) + ceCounterRate.EditValue, 6)
    End Sub

    ''' <summary>
    ''' Uses the same formula as the counter-rate handler, so a change to either rate updates the
    ''' client rate.
    ''' </summary>
    Private Sub ceBankRate_EditValueChanged(sender As Object, e As EventArgs) Handles ceBankRate.EditValueChanged
        ceClientRate.EditValue = Math.Round((Math.Abs(ceCounterRate.EditValue - ceBankRate.EditValue) / 2) + ceCounterRate.EditValue, 6)
    End Sub

    ''' <summary>
    ''' Exports the batch's request and fee columns, with totals, to an .xls workbook the user
    ''' chooses. It drives Excel through COM and quits and releases the application on both success
    ''' and failure.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Dim xlCompApp As Excel.Application = Nothing

        If dtCapital.Rows.Count > 0 Then

            Try
                Dim i_sCurrVal As String = Nothing
                Using saveFileDialog As New SaveFileDialog
                    saveFileDialog.RestoreDirectory = True
                    saveFileDialog.Filter = "Excel XLS Files(*.xls)|*.xls"
                    saveFileDialog.FilterIndex = 3

                    If saveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                        i_sCurrVal = saveFileDialog.FileName
                        xlCompApp = New Excel.Application
                        Dim DsExcel As DataSet = New DataSet
                        Dim TableExcel As DataTable = New DataTable
                        Dim DTTotal As DataTable = New DataTable

                        Dim xlWorkSheet1 As Excel.Worksheet
                        Dim xlWorkBook As Excel.Workbook
                        Dim misValue As Object = System.Reflection.Missing.Value

                        With xlCompApp
                            ' The new workbook starts with one sheet, and AddNewSheet then adds
                            ' the sheet that holds the data and becomes active.
                            .SheetsInNewWorkbook = 1
                        End With

                        xlWorkBook = xlCompApp.Workbooks.Add(misValue)

                        ' The report table holds only the request and fee figures. Its Decimal and
                        ' DateTime column types choose the money and date formats WriteHeader
                        ' applies.
                        DTTotal.Columns.Add(New DataColumn("FundCode", GetType(System.String)))
                        DTTotal.Columns.Add(New DataColumn("FundName", GetType(System.String)))
                        DTTotal.Columns.Add(New DataColumn("Type", GetType(System.String)))
                        DTTotal.Columns.Add(New DataColumn("RequestDate", GetType(System.DateTime)))
                        DTTotal.Columns.Add(New DataColumn("StockSoldOffDate", GetType(System.DateTime)))
                        DTTotal.Columns.Add(New DataColumn("RequestAmount", GetType(System.Decimal)))
                        DTTotal.Columns.Add(New DataColumn("ManagementFee", GetType(System.Decimal)))
                        DTTotal.Columns.Add(New DataColumn("PerformanceFee", GetType(System.Decimal)))
                        DTTotal.Columns.Add(New DataColumn("AmountAfterFees", GetType(System.Decimal)))
                        Dim i_sTotRequestAmount As Double = 0
                        Dim i_sTotMngFee As Double = 0
                        Dim i_sTotPF As Double = 0
                        Dim i_sTotAmountAfterFee As Double = 0

                        For i = 0 To dtCapital.Rows.Count - 1
                            Dim dr As DataRow = DTTotal.NewRow()
                            dr("FundCode") = dtCapital(i)("qFundCode")
                            dr("FundName") = dtCapital(i)("FundName")
                            dr("Type") = dtCapital(i)("Type")
                            dr("RequestDate") = dtCapital(i)("NotificationDate")
                            dr("StockSoldOffDate") = dtCapital(i)("ProcessDate")
                            dr("RequestAmount") = dtCapital(i)("PureGrossAmount")
                            i_sTotRequestAmount += dr("RequestAmount")
                            dr("ManagementFee") = dtCapital(i)("ExpMngFee")
                            i_sTotMngFee += dr("ManagementFee")
                            dr("PerformanceFee") = dtCapital(i)("ExpPerformanceFee")
                            i_sTotPF += dr("PerformanceFee")
                            dr("AmountAfterFees") = dtCapital(i)("GrossAmount")
                            i_sTotAmountAfterFee += dr("AmountAfterFees")
                            DTTotal.Rows.Add(dr)
                        Next

                        ' The header goes on row 3, leaving rows 1 and 2 for the batch label, and
                        ' the data starts on row 4.
                        AddNewSheet(xlCompApp, DTTotal, True, "WithdrawalRequest", 3)
                        With xlCompApp
                            .Caption = "WithdrawalRequest"
                            .Visible = True
                            .WindowState = Excel.XlWindowState.xlMaximized
                            .UserControl = True

                            .Range("A1").Value = "Batch No :"
                            .Range("B1").Value = dtCapital(0)("qBatchID")

                            ' These captions replace the raw column names WriteHeader wrote on row
                            ' 3; C3 keeps the name "Type".
                            .Range("A3").Value = "Fund Code"
                            .Range("B3").Value = "Fund Name"
                            .Range("D3").Value = "Request Date"
                            .Range("E3").Value = "Stock Sold Off Date"
                            .Range("F3").Value = "Request Amount (USD)"
                            .Range("G3").Value = "Management Fee (USD)"
                            .Range("H3").Value = "Performance Fee (USD)"
                            .Range("I3").Value = "Amount After Fee (USD)"

                            ' Data fills rows 4 to n+3, so the totals go on row n+5 with one blank
                            ' row between. With three rows, data is on rows 4 to 6 and totals on
                            ' row 8.
                            .Range("B" & (dtCapital.Rows.Count + 5)).Value = "Total :"
                            .Range("F" & (dtCapital.Rows.Count + 5)).Value = i_sTotRequestAmount
                            .Range("G" & (dtCapital.Rows.Count + 5)).Value = i_sTotMngFee
                            .Range("H" & (dtCapital.Rows.Count + 5)).Value = i_sTotPF
                            .Range("I" & (dtCapital.Rows.Count + 5)).Value = i_sTotAmountAfterFee

                        End With

                        If i_sCurrVal IsNot Nothing Then
                            If i_sCurrVal.Trim <> "" Then
                                ' Alerts are turned off so an existing file of the same name is
                                ' overwritten without a prompt.
                                xlWorkBook.Application.DisplayAlerts = False
                                xlWorkBook.SaveAs(i_sCurrVal, Excel.XlFileFormat.xlWorkbookNormal, misValue, misValue, misValue, misValue, Excel.XlSaveAsAccessMode.xlExclusive, misValue, misValue, misValue, misValue, misValue)
                            End If
                        End If
                        ' The workbook is closed and Excel quits even though it was made visible,
                        ' and both COM objects are then released.
                        xlWorkBook.Close(True, misValue, misValue)
                        xlCompApp.Quit()

                        releaseObject(xlWorkBook)
                        releaseObject(xlCompApp)

                        MessageBox.Show(String.Concat("Report is successfully saved in ", i_sCurrVal), MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Using
            Catch ex As Exception
                ' On failure the error is shown, and Excel is quit without prompts and released so
                ' no hidden instance stays running.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                If xlCompApp IsNot Nothing Then
                    xlCompApp.DisplayAlerts = False
                    xlCompApp.Quit()
                End If
                releaseObject(xlCompApp)
            End Try
        Else
            MessageBox.Show("No related batch data.", MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the processing splash. Any open splash is closed before a new one is shown,
    ''' so LoadGrid called inside another wait still shows only one splash.
    ''' </summary>
    Private Sub ShowWaitForm(bCaption As Boolean)
        Try
            If bCaption Then
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
                DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True, False)
            Else
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sets the caption and description of the default wait form; " Please wait..." is always added
    ''' to the description.
    ''' </summary>
    Private Sub SetWaitFormText(ByVal v_sCaption As String, Optional ByVal v_sDesc As String = "")
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormCaption(v_sCaption)
            DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription(v_sDesc & " Please wait...")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Adds a sheet when asked, names the active sheet, writes a formatted header on the given row
    ''' and writes every data row in a single block below it, starting at column A.
    ''' </summary>
    Sub AddNewSheet(Excel As Excel.Application, v_Dt As DataTable, v_bAddNewSheet As Boolean, v_sSheetName As String, v_iHeaderRow As Integer)
        If v_bAddNewSheet Then
            Excel.Sheets.Add()
        End If

        Excel.ActiveSheet.Name = v_sSheetName

        WriteHeader(Excel.ActiveSheet, v_Dt, v_iHeaderRow)

        Dim My_Data_Range As Excel.Range
        ' Data starts in column A on the row below the header.
        My_Data_Range = Excel.Range("A" & v_iHeaderRow + 1)

        ' With no rows, the range is left as the single cell below the header.
        If v_Dt.Rows.Count <> 0 Then
            My_Data_Range = My_Data_Range.Resize(v_Dt.Rows.Count, v_Dt.Columns.Count)
        End If

        ' Assigning a two-dimensional array writes the whole block in one COM call instead of one
        ' call per cell.
        My_Data_Range.Value = ConvertDTToArray(v_Dt)
        Excel.Columns.AutoFit()

    End Sub

    ''' <summary>
    ''' Writes each column name on the header row, sets a number format for the whole sheet column
    ''' by the column's .NET type and makes the header row bold.
    ''' </summary>
    Sub WriteHeader(v_Obj As Object, v_DT As DataTable, Optional v_iHeaderRow As Integer = 1, Optional v_iStartCol As Integer = 1)
        For i = 0 To v_DT.Columns.Count - 1
            v_Obj.Cells(v_iHeaderRow, v_iStartCol + i).Value = v_DT.Columns(i).ColumnName
            ' The format goes to column i+1; AddNewSheet uses the default start column of 1, so
            ' this is the same column that holds the header.
            Dim v_sCol As String = GetCharCol(i + 1, v_Obj)
            With v_Obj
                ' DataType.Name is upper-cased, so Date columns match "DATETIME" and Decimal
                ' columns match "DECIMAL"; String columns keep Excel's default format.
                Select Case UCase(v_DT.Columns(i).DataType.Name)
                    Case "DATETIME"
                        .Range(v_sCol & ":" & v_sCol).NumberFormat = GetFormatString("DATE", 2)
                    Case "DOUBLE", "DECIMAL"
                        .Range(v_sCol & ":" & v_sCol).NumberFormat = GetFormatString("MONEY", 2)
                    Case "FLOAT"
                        .Range(v_sCol & ":" & v_sCol).NumberFormat = GetFormatString("RATE", 2)
                    Case "INT16", "INT32", "INTEGER"
                        .Range(v_sCol & ":" & v_sCol).NumberFormat = GetFormatString("CUST", 0)
                End Select
            End With
        Next

        ' Bolds the whole header row, including cells to the right of the last column.
        v_Obj.Range(v_iHeaderRow & ":" & v_iHeaderRow).EntireRow.Font.Bold = True

    End Sub

    ''' <summary>
    ''' Gets a column letter from the cell's absolute address: "$C$1" split on "$" gives "", "C" and
    ''' "1", and the second part is returned.
    ''' </summary>
    Function GetCharCol(v_iCol As Integer, v_WorkSheet As Object) As String
        Return Split(v_WorkSheet.Cells(1, v_iCol).address.ToString, "$")(1)
    End Function

    ''' <summary>
    ''' Copies the table's rows and columns into a zero-based two-dimensional array that matches the
    ''' range shape set in AddNewSheet.
    ''' </summary>
    Function ConvertDTToArray(v_DT As DataTable) As Object(,)
        Dim i_arrData(v_DT.Rows.Count - 1, v_DT.Columns.Count - 1) As Object

        For i As Integer = 0 To v_DT.Rows.Count - 1
            For j As Integer = 0 To v_DT.Columns.Count - 1
                i_arrData(i, j) = v_DT(i)(j)
            Next
        Next

        Return i_arrData
    End Function

    ''' <summary>
    ''' Releases the runtime wrapper for a COM object and forces a collection in both outcomes, to
    ''' help the Excel process exit.
    ''' </summary>
    Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes a row's amounts as soon as the user edits its USD or MYR bank charge. The forex
    ''' gain is not updated here; only LoadGrid recalculates it.
    ''' </summary>
    Private Sub gvCapital_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvCapital.CellValueChanged
        If e.Column.FieldName = "ExpBankCharges" Then
            ' The amount is the gross after fees less the new USD charge, which matches LoadGrid's
            ' formula for both FULL and other rows. The MYR figure is rounded after conversion,
            ' and then the MYR charge is subtracted.
            gvCapital.SetRowCellValue(e.RowHandle, "Amount", Math.Round(gvCapital.GetRowCellValue(e.RowHandle, "GrossAmount") - e.Value, 2))
            gvCapital.SetRowCellValue(e.RowHandle, "NetAmountMYR", Math.Round(((gvCapital.GetRowCellValue(e.RowHandle, "GrossAmount") - e.Value) * ceClientRate.Value), 2) - gvCapital.GetRowCellValue(e.RowHandle, "ExpBankChargesMYR"))
        End If

        If e.Column.FieldName = "ExpBankChargesMYR" Then
            ' The existing USD amount is converted at the client rate, and then the edited MYR
            ' charge is subtracted.
            gvCapital.SetRowCellValue(e.RowHandle, "NetAmountMYR", Math.Round((gvCapital.GetRowCellValue(e.RowHandle, "Amount") * ceClientRate.Value), 2) - gvCapital.GetRowCellValue(e.RowHandle, "ExpBankChargesMYR"))
        End If
    End Sub

    ''' <summary>
    ''' Sends the whole table, including report dates edited on the edit tab, with no confirmation
    ''' and no reload.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Call FendarenServices.CapitalService.UpdateReportDate(dtCapital)
        MessageBox.Show("Updated!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' After setup, picking the tab at index 0 reloads in mode 1 and picking the tab at index 2
    ''' reloads in mode 3; other tabs keep the grid as it is.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        If openForm = False Then
            If XtraTabControl1.SelectedTabPageIndex = 0 Then
                LoadGrid(1)
            ElseIf XtraTabControl1.SelectedTabPageIndex = 2 Then
                LoadGrid(3)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets every row's Select flag to match the checkbox; with an empty table it does nothing.
    ''' </summary>
    Private Sub ceSelectAll_EditValueChanged(sender As Object, e As EventArgs) Handles ceSelectAll.EditValueChanged
        If dtCapital.Rows.Count > 0 Then
            If ceSelectAll.Checked = False Then
                For i As Integer = 0 To dtCapital.Rows.Count - 1
                    dtCapital(i)("Select") = False
                Next
            Else
                For i As Integer = 0 To dtCapital.Rows.Count - 1
                    dtCapital(i)("Select") = True
                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the whole table with code "A", so the Select flags inside it are what mark the chosen
    ''' rows; the grid then reloads with status "S", the checker tab's filter.
    ''' </summary>
    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        If MessageBox.Show("Are you sure to APPROVE selected request?", "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            ShowWaitForm(True)
            Call FendarenServices.CapitalService.WithdrawalApproveReject(dtCapital, "A")
            LoadGrid(2)
            ShowWaitForm(False)
            MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Warns when selected rows were processed in an earlier month, then sends the table with code
    ''' "C" and reloads the checker rows.
    ''' </summary>
    Private Sub btnReject_Click(sender As Object, e As EventArgs) Handles btnReject.Click
        Dim _sAlertMsg As String = ""
        Dim i_sRejectMsg As String = ""
        ' The last month end is the day before the first of the current month; for example, any
        ' day in March gives the last day of February.
        Dim dtMonthend As DateTime = New DateTime(Now.Year, Now.Month, 1)
        Dim dtLastMonthEnd As DateTime = dtMonthend.AddDays(-1)

        For i As Integer = 0 To dtCapital.Rows.Count - 1
            If dtCapital(i)("Select") = True Then
                If dtCapital(i)("ProcessDate") <= dtLastMonthEnd Then
                    ' Each code is added with a leading comma, so two matches read ",F01,F02" in
                    ' the message.
                    i_sRejectMsg &= "," & dtCapital(i)("qFundCode")
                End If
            End If
        Next

        If i_sRejectMsg = "" Then
            _sAlertMsg = "Are you sure to REJECT selected request?" & vbCrLf & "All fees will be deleted and rejection cannot reverse."
        Else
            _sAlertMsg = "Are you sure to continue?" & vbCrLf & vbCrLf & "Please note that all fees will be deleted and rejection cannot reverse." & vbCrLf & vbCrLf & "System found out " & i_sRejectMsg & " were last month request.*** Please kindly regenerate month end mgt fee for related funds after rejection."
        End If

        If MessageBox.Show(_sAlertMsg, "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            ShowWaitForm(True)
            Call FendarenServices.CapitalService.WithdrawalApproveReject(dtCapital, "C")
            LoadGrid(2)
            ShowWaitForm(False)
            MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
End Class
