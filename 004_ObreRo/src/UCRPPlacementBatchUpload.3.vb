' This control uploads a batch of cash placements, and it also produces an Excel template for
' preparing one. The office choice and then the omnibus choice set the class-level CasePlacement
' (1 to 4). The batch upload button uses that value to pick a loader that fills the placement grid
' with a DataTable. The upload button reads that same table back, checks it, asks the user to
' confirm, records limit breaches for the front-office cases, hands the rows to the processing
' service and then resets the control through Init. While the table is in the grid, the grid
' events recompute totals and cash left, copy ticks across omnibus groups, colour limit breaches
' and limit which cells can be edited.
Imports PelnoVik
Imports FendarenCommonLib
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports PelnoVik.RS_LimitEngine
Imports DevExpress.XtraEditors.Controls

Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Puts the control back to its starting state, on load and after each finished upload. Only
    ''' the office choice and the template button are active, the omnibus choice waits for an
    ''' office, and the grid is emptied and disabled.
    ''' </summary>
    Private Sub Init()
        rgOffice.SelectedIndex = -1
        rgOffice.Enabled = True
        rgOmnibus.SelectedIndex = -1
        rgOmnibus.Enabled = False
        btnBatchUpload.Enabled = False
        btnGenerateFile.Enabled = True
        btnUpload.Enabled = False
        gcPlacement.DataSource = Nothing
        gcPlacement.Enabled = False
        gcTotal.Visible = False

        ' Only the auto-settle tick, the adjustment and the two accrual dates can be edited.
        ' ShowingEditor limits the tick further by maturity date.
        gcSelection.OptionsColumn.AllowEdit = True
        gcRollFlag.OptionsColumn.AllowEdit = False
        gcFund.OptionsColumn.AllowEdit = False
        gcMaturityPrinciple.OptionsColumn.AllowEdit = False
        gcMaturityProfit.OptionsColumn.AllowEdit = False
        gcTenor.OptionsColumn.AllowEdit = False
        gcPlaceDate.OptionsColumn.AllowEdit = False
        gcMaturityDate.OptionsColumn.AllowEdit = False
        gcAmount.OptionsColumn.AllowEdit = False
        gcRate.OptionsColumn.AllowEdit = False
        gcProfit.OptionsColumn.AllowEdit = False
        gcAdjustment.OptionsColumn.AllowEdit = True
        gcTotal.OptionsColumn.AllowEdit = False
        gcFIDealer.OptionsColumn.AllowEdit = False
        gcFI.OptionsColumn.AllowEdit = False
        gcCashType.OptionsColumn.AllowEdit = False
        gcCurrency.OptionsColumn.AllowEdit = False
        gcBankAcc.OptionsColumn.AllowEdit = False
        gcAccPlaceDate.OptionsColumn.AllowEdit = True
        gcAccMaturedate.OptionsColumn.AllowEdit = True
        gcAccruedValuation.OptionsColumn.AllowEdit = False
        gcRemark.OptionsColumn.AllowEdit = False
        gcVeto.OptionsColumn.AllowEdit = False
        gcLimitTenor.OptionsColumn.AllowEdit = False
        gcLimitRuleMax.OptionsColumn.AllowEdit = False
    End Sub

    Private Sub UCRPPlacementBatchUpload_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Init()
    End Sub

    ''' <summary>
    ''' Sets the case from both choices: office 0 gives cases 1 and 2, office 1 gives cases 3 and 4,
    ''' and omnibus 0 or 1 picks the odd or even case of that pair. For example, omnibus 1 with
    ''' office 0 gives case 2. When the omnibus choice is still -1, no branch matches and
    ''' CasePlacement keeps its earlier value, but the batch button below stays disabled.
    ''' </summary>
    Private Sub rgOffice_EditValueChanged(sender As Object, e As EventArgs) Handles rgOffice.EditValueChanged
        If rgOmnibus.SelectedIndex = 0 And rgOffice.SelectedIndex = 0 Then
            CasePlacement = 1
        ElseIf rgOmnibus.SelectedIndex = 1 And rgOffice.SelectedIndex = 0 Then
            CasePlacement = 2
        ElseIf rgOmnibus.SelectedIndex = 0 And rgOffice.SelectedIndex = 1 Then
            CasePlacement = 3
        ElseIf rgOmnibus.SelectedIndex = 1 And rgOffice.SelectedIndex = 1 Then
            CasePlacement = 4
        End If

        ' Both choices must be made before a batch can be loaded.
        If rgOmnibus.SelectedIndex = -1 Or rgOffice.SelectedIndex = -1 Then
            btnBatchUpload.Enabled = False
        Else
            btnBatchUpload.Enabled = True
        End If
        ' The omnibus choice is unlocked once an office is chosen. Only Init turns it off again.
        If rgOffice.SelectedIndex <> -1 Then
            rgOmnibus.Enabled = True
        End If
        ' Any change of choice throws away the loaded rows, so rows loaded under one case can
        ' never be uploaded under another.
        btnUpload.Enabled = False
        gcPlacement.DataSource = Nothing
        gcPlacement.Enabled = False
    End Sub

    ''' <summary>
    ''' Uses the same case mapping as the office handler. The omnibus choice can only change once an
    ''' office is chosen, so it has no enabling step of its own.
    ''' </summary>
    Private Sub rgOmnibus_EditValueChanged(sender As Object, e As EventArgs) Handles rgOmnibus.EditValueChanged
        If rgOmnibus.SelectedIndex = 0 And rgOffice.SelectedIndex = 0 Then
            CasePlacement = 1
        ElseIf rgOmnibus.SelectedIndex = 1 And rgOffice.SelectedIndex = 0 Then
            CasePlacement = 2
        ElseIf rgOmnibus.SelectedIndex = 0 And rgOffice.SelectedIndex = 1 Then
            CasePlacement = 3
        ElseIf rgOmnibus.SelectedIndex = 1 And rgOffice.SelectedIndex = 1 Then
            CasePlacement = 4
        End If

        If rgOmnibus.SelectedIndex = -1 Or rgOffice.SelectedIndex = -1 Then
            btnBatchUpload.Enabled = False
        Else
            btnBatchUpload.Enabled = True
        End If
        btnUpload.Enabled = False
        gcPlacement.DataSource = Nothing
        gcPlacement.Enabled = False
    End Sub

    Private Sub btnGenerateFile_Click(sender As Object, e As EventArgs) Handles btnGenerateFile.Click
        GenerateFile()
    End Sub

    ''' <summary>
    ''' The data source is cleared first, so if the chosen loader sets none, the grid and the upload
    ''' button stay disabled.
    ''' </summary>
    Private Sub btnBatchUpload_Click(sender As Object, e As EventArgs) Handles btnBatchUpload.Click
        gcPlacement.DataSource = Nothing

        ' Case 1 is back-office omnibus, 2 is back-office non-omnibus, 3 is front-office omnibus
        ' and 4 is front-office non-omnibus.
        Select Case CasePlacement
            Case 1
                BatchUploadBOOmnibus()
            Case 2
                BatchUploadBONonOmnibus()
            Case 3
                BatchUploadFOOmnibus()
            Case 4
                BatchUploadFONonOmnibus()
        End Select

        If gcPlacement.DataSource IsNot Nothing Then
            gcPlacement.Enabled = True
            btnUpload.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A first pass over the rows normalises rates, counts unticked due placements for the back
    ''' office and, for the front office, checks vetoes and counts limit breaches. Any counts become
    ''' one numbered confirmation. After a yes, the breach records are built, the rows are uploaded,
    ''' and then the breaches are saved and the working records cleared.
    ''' </summary>
    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            ' With no loaded table, b_Continue turns false and the method ends without a message
            ' or an upload.
            Dim dtItem As DataTable = CType(gcPlacement.DataSource, DataTable)
            Dim b_Continue As Boolean = True
            Dim PendingCount As Integer = 0
            Dim MatDateBreachCount As Integer = 0
            Dim RuleMaxBreachCount As Integer = 0
            Dim TenorBreachCount As Integer = 0

            Dim dtAprTrn As New DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim dtBreachDetails As New DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable

            If Not (dtItem Is Nothing) Then
                If dtItem.Rows.Count > 0 Then
                    For Each dr As DataRow In dtItem.Rows
                        ' A rate above 1 is taken as a percentage and becomes a fraction in the
                        ' row itself, so 3.5 becomes 0.035. A rate of 1 or below is kept as it is.
                        If dr.Item("rate") > 1 Then
                            dr.Item("rate") = dr.Item("rate") / 100
                        End If

                        ' Back-office cases count placements that are not ticked for auto settle
                        ' and fall due on or before their cycle's business date. Cycle 0 uses
                        ' sysBizDatecyc1 and any other cycle uses sysBizDatecyc2.
                        If CasePlacement = 1 Or CasePlacement = 2 Then
                            If dr.Item("cycle") = 0 Then
                                If dr.Item("selection") = False And dr.Item("maturedate") <= sysBizDatecyc1 Then PendingCount += 1
                            Else
                                If dr.Item("selection") = False And dr.Item("maturedate") <= sysBizDatecyc2 Then PendingCount += 1
                            End If
                        Else
                            ' A single failed veto stops the whole batch at that row: nothing is
                            ' uploaded, though rates of the rows already passed have been
                            ' converted.
                            If dr.Item("Veto").ToString.Contains("False") Then
                                MessageBox.Show("Veto Check Failed!", "Veto Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                b_Continue = False
                                Exit For
                            Else
                                ' Limits are counted only for funds whose SkipLimitCheck is false,
                                ' and a limit of 0 means none. With LimitRuleMax 1,000,000 and
                                ' fundamount 1,200,000, the rule-max count goes up. With
                                ' LimitTenor 30 and tenor 35, the tenor count goes up.
                                If CBool(FendarenServices.UtilityService.GetDesc("SkipLimitCheck", "aaDORDAVIOFundCalsavo", "qFundCode", dr.Item("fund"), "")) = False Then
                                    If dr.Item("LimitRuleMax") <> 0 AndAlso (dr.Item("fundamount") > dr.Item("LimitRuleMax")) Then
                                        RuleMaxBreachCount += 1
                                    End If

                                    If dr.Item("LimitTenor") <> 0 AndAlso (dr.Item("tenor") > dr.Item("LimitTenor")) Then
                                        TenorBreachCount += 1
                                    End If
                                End If
                            End If
                        End If

                    Next
                End If
            Else
                b_Continue = False
            End If

            ' Each non-zero count adds one numbered line. With 2 pending placements and one
            ' breach, the message reads "1) 2 placements unchecked…" and then "2) Breaches
            ' found…".
            Dim sConfirm As String = "Are you sure to continue : "
            Dim iConfirmCnt As Integer = 0
            If b_Continue Then
                ' When every count is zero, no question is asked and the upload goes ahead at
                ' once.
                If PendingCount > 0 Or MatDateBreachCount > 0 Or RuleMaxBreachCount > 0 Or TenorBreachCount > 0 Then
                    If PendingCount > 0 Then
                        iConfirmCnt += 1
                        sConfirm = sConfirm & vbCrLf & iConfirmCnt & ") " & PendingCount.ToString & " placements unchecked for auto settle."
                    End If
                    If MatDateBreachCount > 0 Then
                        iConfirmCnt += 1
                        sConfirm = sConfirm & vbCrLf & iConfirmCnt & ") " & MatDateBreachCount.ToString & " placement's Acc Maturity Date greater than System BizDate."
                    End If
                    If RuleMaxBreachCount > 0 Or TenorBreachCount > 0 Then
                        iConfirmCnt += 1
                        sConfirm = sConfirm & vbCrLf & iConfirmCnt & ") Breaches found in transaction list."
                    End If

                    If iConfirmCnt > 0 Then
                        ' Answering No leaves the grid loaded so the user can change ticks or
                        ' adjustments and upload again.
                        If MessageBox.Show(sConfirm, MainMdl.MYLanguage.Str_AreYouSure, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If

                        ' Builds the breach records only after the user confirms, and only for
                        ' cases 3 and 4, whose breach tables are saved further down. The
                        ' counters are raised again here, but afterwards they are only compared
                        ' with zero.
                        For Each dr As DataRow In dtItem.Rows

                            If (CasePlacement = 3 Or CasePlacement = 4) AndAlso CBool(FendarenServices.UtilityService.GetDesc("SkipLimitCheck", "aaDORDAVIOFundCalsavo", "qFundCode", dr.Item("fund"), "")) = False Then

                                ' One breach ID per placement is shared by its approval record and
                                ' all its detail records. It is only fetched when a limit is
                                ' breached, so a row with no breach gets no ID and no records.
                                Dim BrhID As String = ""
                                Dim BreachFlag As Boolean = False
                                If dr.Item("LimitRuleMax") <> 0 AndAlso (dr.Item("fundamount") > dr.Item("LimitRuleMax")) Then
                                    BreachFlag = True
                                End If
                                If dr.Item("LimitTenor") <> 0 AndAlso (dr.Item("tenor") > dr.Item("LimitTenor")) Then
                                    BreachFlag = True
                                End If

                                If BreachFlag Then
                                    BrhID = FendarenServices.UtilityService.GetFendarenRunNo("BRT") 'GetBreachID
                                End If

                                ' A rule-max breach adds one approval record and one detail record
                                ' for each limit row that the limit engine reports for this fund,
                                ' stock and amount.
                                If dr.Item("LimitRuleMax") <> 0 AndAlso (dr.Item("fundamount") > dr.Item("LimitRuleMax")) Then
                                    RuleMaxBreachCount += 1
                                    Dim ret_ExchangeRate As Double = 0.0
                                    Dim a_sQuoteCCY As String = ""
                                    Dim m_iExRateSource As Integer = 0

                                    ' The FX source is read per fund, and the rate is taken on the
                                    ' placement date from the fund's currency to the stock's
                                    ' currency, to be stored on the approval record.
                                    m_iExRateSource = CInt(FendarenServices.UtilityService.GetDesc("FXSource", "aaDORDAVIOFundCalsavo", "qFundCode", dr.Item("fund"), ""))
                                    ret_ExchangeRate = FendarenServices.UtilityService.GetExchangeRate(CDate(dr.Item("placedate")), FendarenServices.UtilityService.GetFundCurrency(dr.Item("fund")), _
                                                                                                    FendarenServices.UtilityService.GetStockCurrency(dr.Item("stock")), _
                                                                                                    1, "F", 3, a_sQuoteCCY, "", m_iExRateSource)

                                    ' The record starts with approval flag "P" and approver "N/A",
                                    ' with the current user and system time as key-in data.
                                    Dim nrTableATrn As DsProRskMo._FoDORDAVIOBreachAprTrnRow = dtAprTrn.New_FoDORDAVIOBreachAprTrnRow
                                    nrTableATrn.TradeDate = CDate(dr.Item("placedate"))
                                    nrTableATrn.qBreachID = BrhID
                                    nrTableATrn.qFundCode = dr.Item("fund")
                                    nrTableATrn.qStockCode = dr.Item("stock")
                                    nrTableATrn.qProductType = "CSH"
                                    nrTableATrn.BreachType = "ALO"
                                    nrTableATrn.Price = dr.Item("rate")
                                    nrTableATrn.ExchangeRate = ret_ExchangeRate
                                    nrTableATrn.FaceValue = dr.Item("amount")
                                    nrTableATrn.ApprovalFlag = "P"
                                    nrTableATrn.Remarks = ""
                                    nrTableATrn.ApprovedTime = FendarenServices.UtilityService.g_dtSysNow
                                    nrTableATrn.ApprovedBy = "N/A"
                                    nrTableATrn.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                                    nrTableATrn.KeyInBy = SecurityManager.CurrentUser.U_ID
                                    dtAprTrn.Rows.Add(nrTableATrn)

                                    ' The details are looked up by the row's TempTranID. Each
                                    ' returned limit row keeps its own type, attribute and rule
                                    ' maximum, and uses the placement amount as the order used.
                                    Dim dt As DataTable = FendarenServices.LimitEngineService.GetBreachDetails_Transaction(dr.Item("fund"), dr.Item("stock"), CDbl(dr.Item("amount")), "B", "A", 0, 0, dr.Item("TempTranID"))
                                    If dt.Rows.Count > 0 Then
                                        Dim n_Count As Integer = dt.Rows.Count
                                        For iRow As Integer = 0 To n_Count - 1
                                            Dim nRowBD As DsProRskMo._FoDORDAVIOBreachDetailTrnRow = dtBreachDetails.New_FoDORDAVIOBreachDetailTrnRow
                                            nRowBD.qBreachID = BrhID
                                            nRowBD.LimitType = dt(iRow).Item("LimitType").ToString
                                            nRowBD.Attribute = dt(iRow).Item("Attribute").ToString
                                            nRowBD.qFundCode = dr.Item("fund")
                                            nRowBD.qStockCode = dr.Item("stock")
                                            nRowBD.RuleMax = CDbl(dt(iRow).Item("RuleMax"))
                                            nRowBD.OrderUsed = CDbl(dr.Item("amount"))
                                            nRowBD.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                                            nRowBD.KeyInBy = SecurityManager.CurrentUser.U_ID
                                            dtBreachDetails.Rows.Add(nRowBD)
                                        Next
                                    End If
                                End If

                                ' A tenor breach adds only a detail record, with the tenor limit
                                ' as the rule maximum and the tenor as the order used. A
                                ' tenor-only breach therefore has detail records under its ID but
                                ' no approval record.
                                If dr.Item("LimitTenor") <> 0 AndAlso (dr.Item("tenor") > dr.Item("LimitTenor")) Then
                                    TenorBreachCount += 1
                                    Dim nrTableD As DsProRskMo._FoDORDAVIOBreachDetailTrnRow = dtBreachDetails.New_FoDORDAVIOBreachDetailTrnRow
                                    nrTableD.qBreachID = BrhID
                                    nrTableD.LimitType = "Tenor Limit (D)"
                                    nrTableD.Attribute = "Tenor Limit (D)"
                                    nrTableD.qFundCode = dr.Item("fund")
                                    nrTableD.qStockCode = dr.Item("stock")
                                    nrTableD.RuleMax = dr.Item("LimitTenor")
                                    nrTableD.OrderUsed = CDbl(dr.Item("tenor"))
                                    nrTableD.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                                    nrTableD.KeyInBy = SecurityManager.CurrentUser.U_ID
                                    dtBreachDetails.Rows.Add(nrTableD)
                                End If

                                ' The breach ID is written into the row, so the uploaded table
                                ' carries it. One notification is sent for each breached
                                ' placement.
                                If BreachFlag Then
                                    dr.Item("breachid") = BrhID
                                    SendBreachRequestNotification(BrhID, "CSH", dr.Item("fund"), dr.Item("stock"))
                                End If
                            End If
                        Next
                    End If
                End If


                ' The wait form covers only the processing call. If the call throws, the catch
                ' block closes the form.
                ShowWaitForm(True)
                FendarenServices.ProcessingService.UploadAllTypeCashBatchUpload(dtItem, CasePlacement)
                ShowWaitForm(False)
                XtraMessageBox.Show("Placements Upload Done.", MainMdl.MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Breach tables and working-record clean-up run only after the upload call returns
                ' without error.
                If CasePlacement = 3 Or CasePlacement = 4 Then
                    ' update breech
                    If RuleMaxBreachCount > 0 Or TenorBreachCount > 0 Then
                        FendarenServices.LimitEngineService.UpdateBreachAprTrn(dtAprTrn)
                        FendarenServices.LimitEngineService.UpdateBreachDetailTrn(dtBreachDetails)
                    End If

                    'clear out all working files
                    Dim dtWrk As New DsProRskMo.FoTempWorkingTrnDataTable
                    ' Every working record for m_SectionID is marked deleted and the table is
                    ' handed back in one update call.
                    dtWrk = FendarenServices.LimitEngineService.GetFoTempWorkingTrnBySectionID(m_SectionID)
                    For i As Integer = 0 To dtWrk.Rows.Count - 1
                        dtWrk(i).Delete()
                    Next
                    FendarenServices.LimitEngineService.UpdateFoTempWorkingTrn(dtWrk)
                End If

                ' Resets the choices and empties the grid, ready for the next batch.
                Init()
            End If
        Catch ex As Exception
            ' The wait form is closed first, because the exception may have come while it was
            ' shown. The presentation policy then decides whether to rethrow.
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds a one-row sample workbook with the column layout the upload expects and saves it as
    ''' .xls. The file name is asked for first, and cancelling the dialog returns before any
    ''' workbook is created.
    ''' </summary>
    Private Sub GenerateFile()
        Dim Excel As New Microsoft.Office.Interop.Excel.Application

        Try
            Dim XLFileName As String = Nothing
            Using dlg As New SaveFileDialog
                dlg.RestoreDirectory = True
                dlg.Filter = "Excel XLS Files(*.xls)|*.xls"
                dlg.FilterIndex = 3

                If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    XLFileName = dlg.FileName
                Else
                    Exit Sub
                End If
            End Using

            Dim ds As New DataSet
            Dim dt1 As New DataTable
            Dim dt As New DataTable

            Dim xlBook As Microsoft.Office.Interop.Excel.Workbook

            Dim missing As Object = System.Reflection.Missing.Value
            ' A new workbook gets a single sheet. AddNewSheet then adds another sheet, which
            ' becomes the active sheet, and names it "CSH".
            Excel.SheetsInNewWorkbook = 1
            With Excel
                xlBook = .Workbooks.Add(missing)
            End With

            ' These columns, in this order, form the template's header row and its column order.
            dt.Columns.Add(New DataColumn("Group", GetType(String)))
            dt.Columns.Add(New DataColumn("FundCode", GetType(String)))
            dt.Columns.Add(New DataColumn("Rate", GetType(Decimal)))
            dt.Columns.Add(New DataColumn("Tenor", GetType(Integer)))
            dt.Columns.Add(New DataColumn("PlacementDate", GetType(Date)))
            dt.Columns.Add(New DataColumn("MaturityDate", GetType(Date)))
            dt.Columns.Add(New DataColumn("FinancialInstitution", GetType(String)))
            dt.Columns.Add(New DataColumn("PlacementType", GetType(String)))
            dt.Columns.Add(New DataColumn("UnitFaceValue", GetType(Decimal)))
            dt.Columns.Add(New DataColumn("FIDealer", GetType(String)))
            dt.Columns.Add(New DataColumn("BankAccount", GetType(String)))
            dt.Columns.Add(New DataColumn("Currency", GetType(String)))
            dt.Columns.Add(New DataColumn("RolloverFlag", GetType(Integer)))
            dt.Columns.Add(New DataColumn("MaturityPrinciple", GetType(Decimal)))
            dt.Columns.Add(New DataColumn("MaturityProfit", GetType(Decimal)))
            dt.Columns.Add(New DataColumn("AccruedValuation", GetType(Integer)))
            dt.Columns.Add(New DataColumn("Remark", GetType(String)))

            ' The sample row shows the expected formats. Its placement date comes from
            ' GetBoBizDate(0, 0) and its maturity date from GetWeekDay on that date with 1, next
            ' to a tenor of 1.
            Dim dr As DataRow = dt.NewRow
            dr.Item("Group") = "A"
            dr.Item("FundCode") = "N/A"
            dr.Item("Rate") = 0
            dr.Item("Tenor") = 1
            dr.Item("PlacementDate") = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            dr.Item("MaturityDate") = FendarenServices.UtilityService.GetWeekDay(dr.Item("PlacementDate"), 1)
            dr.Item("FinancialInstitution") = "N/A"
            dr.Item("PlacementType") = "N/A"
            dr.Item("UnitFaceValue") = 0
            dr.Item("FIDealer") = "N/A"
            dr.Item("BankAccount") = "DF"
            dr.Item("Currency") = "MYR"
            dr.Item("RolloverFlag") = 0
            dr.Item("MaturityPrinciple") = 0
            dr.Item("MaturityProfit") = 0
            dr.Item("AccruedValuation") = 1
            dr.Item("Remark") = ""
            dt.Rows.Add(dr)

            AddNewSheet(Excel, dt, True, "CSH", 1)

            ' Excel is shown maximised and handed over to the user before the file is saved and
            ' closed.
            With Excel
                .Caption = "Cash Batch Upload"
                .Visible = True
                .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMaximized
                .UserControl = True
            End With

            If XLFileName IsNot Nothing Then
                If XLFileName.Trim <> "" Then
                    ' Alerts are turned off so that an existing file of the same name is replaced
                    ' without Excel's prompt. xlWorkbookNormal matches the .xls filter.
                    xlBook.Application.DisplayAlerts = False
                    xlBook.SaveAs(XLFileName, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, _
                    missing, missing, missing, missing, _
                    Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlExclusive, _
                    missing, missing, missing, missing, missing)
                End If
            End If
            ' After the save, the workbook is closed and Excel quits. Both references are then
            ' passed to releaseObject.
            xlBook.Close(True, missing, missing)
            Excel.Quit()

            releaseObject(xlBook)
            releaseObject(Excel)
            MessageBox.Show("Your File is successfully saved " + XLFileName)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            releaseObject(Excel)
        End Try
    End Sub

    ''' <summary>
    ''' Writes v_Dt to the active sheet: the header goes on row v_iHeaderRow from column 1, and the
    ''' data starts in column A on the next row. With header row 1 and one row of 17 columns, the
    ''' data fills A2:Q2.
    ''' </summary>
    Public Sub AddNewSheet(ByVal Excel As Microsoft.Office.Interop.Excel.Application, ByVal v_Dt As DataTable, ByVal v_bAddNewSheet As Boolean, ByVal v_sSheetName As String, ByVal v_iHeaderRow As Integer)
        If v_bAddNewSheet Then
            Excel.Sheets.Add()
        End If
        Excel.ActiveSheet.Name = v_sSheetName
        WriteHeader(Excel.ActiveSheet, v_Dt, v_iHeaderRow, 1)
        Dim rngCell As Microsoft.Office.Interop.Excel.Range = Excel.Range("A" & v_iHeaderRow + 1)
        ' With no rows, the range stays the single cell below the header.
        If v_Dt.Rows.Count <> 0 Then
            rngCell = rngCell.Resize(v_Dt.Rows.Count, v_Dt.Columns.Count)
        End If
        ' The whole table is written in one assignment from the array that ConvertDTToArray
        ' returns, not cell by cell.
        rngCell.Value = ConvertDTToArray(v_Dt)
        ' Columns are fitted to their contents once the data is in place.
        Excel.Columns.AutoFit()
    End Sub

    ''' <summary>
    ''' True shows the processing wait form and False closes it.
    ''' </summary>
    Private Sub ShowWaitForm(ByVal bCaption As Boolean)
        Try
            If bCaption Then
                ' Any open wait form is closed first, so at most one is shown.
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
                DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True)
            Else
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Back office (cases 1 and 2) ticks placements for auto settle. Front office (cases 3 and 4)
    ''' shows each placement's veto, limits and total, and its fund's cash left, instead.
    ''' </summary>
    Private Sub ShowGridViewColumn()
        Dim bFrontOffice As Boolean = (CasePlacement = 3 Or CasePlacement = 4)

        gcSelection.Visible = Not bFrontOffice
        ' The tick column is put first whenever it is shown.
        If Not bFrontOffice Then gcSelection.VisibleIndex = 0
        For Each gcFO As DevExpress.XtraGrid.Columns.GridColumn In {gcVeto, gcLimitTenor, gcLimitRuleMax, gcTotal, gcCashLeft}
            gcFO.Visible = bFrontOffice
        Next
        If bFrontOffice Then
            gcCashLeft.Caption = "Cash Left"
            ' Each front-office column is placed right after the value it checks or extends. Cash
            ' left is placed after total, so total's index has to be set first.
            gcLimitTenor.VisibleIndex = gcTenor.VisibleIndex + 1
            gcLimitRuleMax.VisibleIndex = gcAmount.VisibleIndex + 1
            gcTotal.VisibleIndex = gcAdjustment.VisibleIndex + 1
            gcCashLeft.VisibleIndex = gcTotal.VisibleIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps totals and cash left in step with edited adjustments, and keeps ticks in step within
    ''' omnibus groups. A row that cannot be found is ignored.
    ''' </summary>
    Private Sub gvPlacement_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPlacement.CellValueChanged
        Try
            Dim dtItem As DataTable = CType(gcPlacement.DataSource, DataTable)
            Dim drEdit As DataRow = gvPlacement.GetDataRow(e.RowHandle)
            If drEdit Is Nothing Then Exit Sub

            Select Case e.Column.FieldName
                Case "adjustment"
                    ' The total is the amount plus the adjustment. What the total moves by comes off
                    ' the cash left of every placement of the same fund and currency.
                    If IsDBNull(drEdit("adjustment")) Then drEdit("adjustment") = 0
                    ' For example, with amount 100, a previous total of 100 and a new adjustment
                    ' of -20, the change is -20 and the total becomes 80. The cash left of each
                    ' row with the same fund and currency then rises by 20, the edited row
                    ' included.
                    Dim dChange As Double = drEdit("amount") + drEdit("adjustment") - drEdit("total")
                    drEdit("total") = drEdit("amount") + drEdit("adjustment")
                    ' When the edited row has no cash left, no row's cash left is changed.
                    If Not IsDBNull(drEdit("cashleft")) Then
                        For Each dr As DataRow In dtItem.Rows
                            If dr("fund") = drEdit("fund") And dr("currency") = drEdit("currency") Then
                                dr("cashleft") = dr("cashleft") - dChange
                            End If
                        Next
                    End If
                    gvPlacement.RefreshData()
                Case "selection"
                    ' An omnibus group settles as one: its other placements take the same tick.
                    If CasePlacement = 1 Or CasePlacement = 3 Then
                        For Each dr As DataRow In dtItem.Rows
                            If dr("group") = drEdit("group") Then dr("selection") = drEdit("selection")
                        Next
                        gvPlacement.RefreshData()
                    End If
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub gvPlacement_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvPlacement.CustomDrawCell
        Try
            ' Negative amounts are drawn in red; a negative cash left is marked by RowCellStyle.
            Select Case e.Column.FieldName
                Case "adjustment", "total"
                    ' Empty cells are skipped before the value is converted to a number.
                    If Not IsDBNull(e.CellValue) AndAlso e.CellValue IsNot Nothing AndAlso CDbl(e.CellValue) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marks what the upload stops on or asks about: a failed veto, a fund amount above the
    ''' limit's threshold or rule maximum, a tenor above the tenor limit; and a fund left short of
    ''' cash, which the upload does not check. A limit of 0 is no limit, as in the upload.
    ''' </summary>
    Private Sub gvPlacement_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvPlacement.RowCellStyle
        Try
            Dim drStyle As DataRow = gvPlacement.GetDataRow(e.RowHandle)
            If drStyle Is Nothing Then Exit Sub

            Select Case e.Column.FieldName
                Case "Veto"
                    If drStyle("Veto").ToString.Contains("False") Then e.Appearance.BackColor = Color.Red
                Case "amount"
                    ' Rule max is tested before threshold, so a value over both is orange. With
                    ' rule max 500 and threshold 400, a fund amount of 450 is yellow and 600 is
                    ' orange.
                    If Not IsDBNull(drStyle("LimitRuleMax")) AndAlso drStyle("LimitRuleMax") <> 0 AndAlso drStyle("fundamount") > drStyle("LimitRuleMax") Then
                        e.Appearance.BackColor = Color.Orange
                    ElseIf Not IsDBNull(drStyle("LimitThreshold")) AndAlso drStyle("LimitThreshold") <> 0 AndAlso drStyle("fundamount") > drStyle("LimitThreshold") Then
                        e.Appearance.BackColor = Color.Yellow
                    End If
                Case "tenor"
                    If Not IsDBNull(drStyle("LimitTenor")) AndAlso drStyle("LimitTenor") <> 0 AndAlso drStyle("tenor") > drStyle("LimitTenor") Then
                        e.Appearance.BackColor = Color.Orange
                    End If
                Case "cashleft"
                    ' A negative cash left means that fund and currency is short of cash.
                    If Not IsDBNull(drStyle("cashleft")) AndAlso drStyle("cashleft") < 0 Then e.Appearance.BackColor = Color.Red
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub gvPlacement_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvPlacement.ShowingEditor
        Try
            ' A group row holds no placement. Auto settle can be ticked only on a placement that is
            ' due by its cycle's business date: the ones the upload counts as pending.
            If gvPlacement.IsGroupRow(gvPlacement.FocusedRowHandle) Then
                e.Cancel = True
            ElseIf gvPlacement.FocusedColumn Is gcSelection Then
                Dim drFocused As DataRow = gvPlacement.GetDataRow(gvPlacement.FocusedRowHandle)
                ' The tick column uses the same due test as the upload's pending count. Cycle 0
                ' compares with sysBizDatecyc1 and any other cycle with sysBizDatecyc2, and a
                ' later maturity date cancels the editor, so the loaded tick stays.
                If drFocused("maturedate") > IIf(drFocused("cycle") = 0, sysBizDatecyc1, sysBizDatecyc2) Then e.Cancel = True
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
