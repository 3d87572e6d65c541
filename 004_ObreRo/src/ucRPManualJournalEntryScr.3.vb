' A screen for keying a manual journal. It collects ledger lines in dtMJTrn, which is bound to the
' gcLedger grid, and checks that they balance before sending them as one journal pending approval.
' Lines come either one at a time from the ledger editors or all at once from an Excel sheet. A
' single line in a currency other than the fund's also adds two 999999 lines: one in the line
' currency and one in the fund currency at the exchange rate. CalculateChecking refreshes the
' totals after every add, delete or upload, and both save buttons refuse an unbalanced journal.
' Init runs on load and on reset, and each Add locks the fund and date. After a save the whole
' screen stays locked until it is reset.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports PelnoVik
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Spreadsheet.Functions

Imports System.Windows
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraSplashScreen
Imports System.DateTime
Imports FendarenCommonLib.ClassCommonLib
Imports System.Windows.Forms
Imports System.Math
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPManualJournalEntryScr
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Control's Events"
    ''' <summary>
    ''' Turns the ledger editors into one or three grid lines. Each line gets the fund, a GL code,
    ''' the account, the asset code, a debit or credit, a description and a currency. The editors
    ''' are then cleared for the next line.
    ''' </summary>
    Private Sub btnAddLedger_Click(sender As Object, e As EventArgs) Handles btnAddLedger.Click
        Try
            ' The fund group must validate before the ledger group is checked, and a failed fund
            ' check sends the focus back to the fund code.
            If dvpFundDetail.Validate Then
                If dvpLedger.Validate Then

                    ' sGLCode is only set when a 999999 line is loaded back for editing. Re-adding
                    ' it with account 999999 keeps its stored GL code and skips the conversion
                    ' below. The plain And evaluates both sides.
                    If sGLCode <> "" And CmbAccountCode.EditValue = "999999" Then
                        Dim dr As DataRow
                        dr = dtMJTrn.NewRow
                        dr("FundCode") = CmbFundCode.EditValue
                        dr("GLCode") = sGLCode
                        dr("Account") = CmbAccountCode.EditValue.ToString
                        dr("AssetAccCode") = "000"
                        ' Ledger type index 0 means debit, and any other index means credit. The
                        ' amount is rounded to two places away from zero, so 12.3456 is stored as
                        ' 12.35.
                        If CmbLedgerType.SelectedIndex = "0" Then
                            dr("Debit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                            dr("Credit") = 0
                        Else
                            dr("Debit") = 0
                            dr("Credit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                        End If
                        dr("Description") = mmDescription.Text
                        dr("GL") = CmbAccountCode.EditValue
                        ' The currency is read back from the stored GL code, whose middle part the
                        ' branch below builds as the currency followed by the asset code.
                        dr("Currency") = Strings.Left(FendarenCommonLib.ClassCommonLib.GetParam(sGLCode, "-", 2), 3).ToString
                        dtMJTrn.Rows.Add(dr)
                    Else
                        'Add row manually for input 
                        Dim dr As DataRow
                        dr = dtMJTrn.NewRow
                        dr("FundCode") = CmbFundCode.EditValue
                        Dim strGLCode As String
                        Dim strsubGLCode As String
                        ' The fund's GL prefix is looked up by fund code. With prefix F01,
                        ' currency USD, asset 001 and account 100200, the code becomes
                        ' F01-USD001-100200.
                        strsubGLCode = PelnoVik.FendarenServices.UtilityService.GetDesc("FundPrefix", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")
                        strGLCode = strsubGLCode & "-" & CmbCurrency.EditValue & cmbAssetAccCode.EditValue & "-" & CmbAccountCode.EditValue
                        dr("GLCode") = strGLCode
                        dr("Account") = CmbAccountCode.EditValue.ToString
                        dr("AssetAccCode") = cmbAssetAccCode.EditValue.ToString
                        If CmbLedgerType.SelectedIndex = "0" Then
                            dr("Debit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                            dr("Credit") = 0
                        Else
                            dr("Debit") = 0
                            dr("Credit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                        End If
                        dr("Description") = mmDescription.Text
                        dr("GL") = CmbAccountCode.EditValue
                        dr("Currency") = CmbCurrency.EditValue

                        dtMJTrn.Rows.Add(dr)


                        ' A line in a currency other than the fund's is matched by two 999999
                        ' conversion lines. strFundCurrency holds the fund's own currency.
                        If CmbCurrency.EditValue.ToString <> strFundCurrency Then
                            Dim iFXSource As Integer
                            iFXSource = PelnoVik.FendarenServices.UtilityService.GetDesc("FXSource", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")
                            'Find Exchange Rate between strFundCurrency & Currency
                            Dim dblExchangeRate As Double
                            ' The rate is taken on the accounting date between the fund currency
                            ' and the line currency, from the fund's FX source.
                            dblExchangeRate = PelnoVik.FendarenServices.UtilityService.GetExchangeRate(dtpAccDate.DateTime, strFundCurrency, CmbCurrency.EditValue.ToString,
                                                                                   1, "O", 3, "", "", iFXSource)

                            ' The first conversion line takes the opposite side of the entered
                            ' amount in the line currency. This keeps the line currency in balance
                            ' by itself.
                            Dim drConvert As DataRow
                            drConvert = dtMJTrn.NewRow
                            drConvert("FundCode") = CmbFundCode.EditValue
                            drConvert("GLCode") = strsubGLCode & "-" & CmbCurrency.EditValue & "000" & "-" & "999999"
                            drConvert("Account") = "999999"
                            drConvert("AssetAccCode") = "000"
                            If CmbLedgerType.SelectedIndex = "0" Then
                                drConvert("Debit") = 0
                                drConvert("Credit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                            Else
                                drConvert("Debit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                                drConvert("Credit") = 0
                            End If
                            drConvert("Description") = mmDescription.Text
                            drConvert("GL") = "999999"
                            drConvert("Currency") = CmbCurrency.EditValue
                            dtMJTrn.Rows.Add(drConvert)


                            ' The second conversion line sits on the same side as the entered
                            ' line, in fund currency, at amount divided by rate. A debit of 100 at
                            ' a rate of 0.25 adds a debit of 400. The journal then stays 400 out
                            ' of balance until a fund-currency credit of 400 is added. A zero rate
                            ' gives 0 instead of dividing.
                            Dim drConvert2 As DataRow
                            drConvert2 = dtMJTrn.NewRow
                            drConvert2("FundCode") = CmbFundCode.EditValue
                            drConvert2("GLCode") = strsubGLCode & "-" & strFundCurrency & "000" & "-" & "999999"
                            drConvert2("Account") = "999999"
                            drConvert2("AssetAccCode") = "000"
                            If CmbLedgerType.SelectedIndex = "0" Then
                                If dblExchangeRate = 0 Then
                                    drConvert2("Debit") = 0
                                Else
                                    drConvert2("Debit") = Math.Round(calAmount.Value / dblExchangeRate, 2, MidpointRounding.AwayFromZero)
                                End If
                                drConvert2("Credit") = 0
                                calAmount.EditValue = CDbl(drConvert2("Debit"))
                            Else
                                drConvert2("Debit") = 0
                                If dblExchangeRate = 0 Then
                                    drConvert2("Credit") = 0
                                Else
                                    drConvert2("Credit") = Math.Round(calAmount.Value / dblExchangeRate, 2, MidpointRounding.AwayFromZero)
                                End If
                                calAmount.EditValue = CDbl(drConvert2("Credit"))
                            End If
                            drConvert2("Description") = mmDescription.Text
                            drConvert2("GL") = "999999"
                            drConvert2("Currency") = strFundCurrency

                            dtMJTrn.Rows.Add(drConvert2)

                            ' The currency editor is set to the fund currency. The reset below
                            ' leaves the currency alone, so the next line starts in fund currency.
                            CmbCurrency.SetMyValue(strFundCurrency)
                        End If
                    End If

                    CType(gcLedger.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

                    ' Totals are refreshed before the reset, so the out-of-balance figure already
                    ' includes the new lines.
                    CalculateChecking()

                    ' The reset locks the fund and the accounting date. Every later line therefore
                    ' shares the fund and date of the first one.
                    ResetLedgerAndLockFundDetail()
                    CmbAccountCode.Focus()
                End If
            Else
                CmbFundCode.Focus()
            End If
        Catch ex As Exception
            ' The policy decides whether the error is rethrown. Throw keeps the original stack.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Saves without printing, and only when the grid has lines and they balance.
    ''' </summary>
    Private Sub btnMJournalSave_Click(sender As Object, e As EventArgs) Handles btnMJournalSave.Click
        Try
            Dim boOverwrite As Boolean
            Dim CycDay As Integer
            Dim BizEndDay As DateTime

            If dtMJTrn.Rows.Count > 0 Then
                ' The out-of-balance figure is never negative, so any difference that still rounds
                ' above zero stops the save.
                If Math.Round(calOutOfBalance.Value, 2, MidpointRounding.AwayFromZero) > 0 Then
                    XtraMessageBox.Show(MYLanguage.Str_LedgerNotBalance, MYLanguage.Str_LedgerNotBalTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    ' The unit trust flag, fund cycle and business end day are read here. Either
                    ' value of the flag leads to the same save without print.
                    boOverwrite = PelnoVik.FendarenServices.UtilityService.GetDesc("UTFlag", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")  'Unit Trust
                    CycDay = PelnoVik.FendarenServices.UtilityService.GetDesc("FundCycle", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")

                    BizEndDay = PelnoVik.FendarenServices.UtilityService.GetBoBizDate(CycDay, 0)

                    If boOverwrite Then
                        SaveMJTrn(False)
                    Else
                        SaveMJTrn(False)
                    End If
                End If
            Else
                XtraMessageBox.Show(MYLanguage.Str_NoLedgerEntry, MYLanguage.Str_NoRecord, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Button 1 on a grid row deletes it after a confirmation. Button 0 moves the row back into the
    ''' ledger editors so it can be changed and added again.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Try
            If e.Button.Index = 1 Then
                'delete row
                If XtraMessageBox.Show(MYLanguage.Str_DeleteLedgerEntry, MYLanguage.Stt_Delete, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' The totals are refreshed straight after the delete so the balance shown
                    ' matches the grid.
                    GridView.GetDataRow(GridView.FocusedRowHandle).Delete()
                    CalculateChecking()
                End If

            ElseIf e.Button.Index = 0 Then
                'Edit row
                XtraMessageBox.Show(MYLanguage.Str_EditLedgerEntry, MYLanguage.Str_Reminder, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' A row with no fund code shown is not loaded.
                If GridView.GetRowCellDisplayText(GridView.FocusedRowHandle, "FundCode") <> String.Empty Then
                    ' A row is only loaded when its currency matches the currency editor. This is
                    ' needed because Add takes the currency from that editor.
                    If GridView.GetDataRow(GridView.FocusedRowHandle)("Currency") = CmbCurrency.EditValue Then
                        'load row for edit
                        CmbAccountCode.SetMyValue(GridView.GetDataRow(GridView.FocusedRowHandle)("GL"))
                        cmbAssetAccCode.SetMyValue(GridView.GetDataRow(GridView.FocusedRowHandle)("AssetAccCode"))
                        mmDescription.Text = GridView.GetDataRow(GridView.FocusedRowHandle)("Description")
                        ' A row with a debit above zero loads as a debit. Any other row, including
                        ' one with both sides zero, loads as a credit of its credit amount.
                        If GridView.GetDataRow(GridView.FocusedRowHandle)("Debit") > 0 Then
                            CmbLedgerType.SelectedIndex = 0
                            calAmount.Value = GridView.GetDataRow(GridView.FocusedRowHandle)("Debit")
                        Else
                            CmbLedgerType.SelectedIndex = 1
                            calAmount.Value = GridView.GetDataRow(GridView.FocusedRowHandle)("Credit")
                        End If
                        ' For a 999999 line the full stored GL code is kept in sGLCode, so Add
                        ' reuses it instead of building one from the editors.
                        If GridView.GetDataRow(GridView.FocusedRowHandle)("GL") = "999999" Then
                            sGLCode = GridView.GetDataRow(GridView.FocusedRowHandle)("GLCode")
                        Else
                            sGLCode = ""
                        End If


                        ' The row is taken out of the grid, so adding it again replaces it rather
                        ' than duplicating it.
                        GridView.GetDataRow(GridView.FocusedRowHandle).Delete()
                        CalculateChecking()

                        CmbAccountCode.Focus()
                    Else
                        XtraMessageBox.Show(MYLanguage.Str_MJEditCurrencyCheck, MYLanguage.Hdr_Validation, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region

    Private Sub UcRPManualJournalEntryScr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Init builds the ledger table the first time and leaves the entry groups closed until
            ' a mode is chosen.
            Init()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            If XtraMessageBox.Show(MYLanguage.Str_ResetScreen, MYLanguage.Stt_Reset, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' A confirmed reset starts a new journal and discards any lines not saved.
                Init()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnSingleEntry_Click(sender As Object, e As EventArgs) Handles btnSingleEntry.Click
        Try
            ' Single entry opens the manual groups. It also turns off batch upload so the two ways
            ' of entry are not mixed.
            grpFund.Enabled = True
            grpLedger.Enabled = True
            grpOptional.Enabled = True

            btnBatchUpload.Enabled = False
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnBatchUpload_Click(sender As Object, e As EventArgs) Handles btnBatchUpload.Click
        Try
            ' The sheet holds one ledger line a row from row 2 down to the first row without a fund
            ' code: A fund code, B account, C asset account code, D currency, E debit, F credit, G
            ' description. Lines of a fund that is not found are left out and the fund is listed.
            Dim fDialog As New System.Windows.Forms.OpenFileDialog
            fDialog.Filter = "Excel Files(*.xls;*.xlsx)|*.xls;*.xlsx"
            If fDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                xlApp = New Microsoft.Office.Interop.Excel.Application
                Dim wb As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Open(fDialog.FileName, ReadOnly:=True)
                Dim ws As Microsoft.Office.Interop.Excel.Worksheet = wb.Sheets(1)
                Dim strErrorFund As String = ""
                Dim iRow As Integer = 2

                ' An upload replaces any lines already in the grid.
                dtMJTrn.Clear()
                ' Appending an empty string turns an empty cell into an empty string instead of
                ' failing on a null value.
                Do While Trim(CStr(ws.Cells(iRow, 1).Value & "")) <> ""
                    Dim strFundCode As String = Trim(CStr(ws.Cells(iRow, 1).Value))
                    Dim strsubGLCode As String = PelnoVik.FendarenServices.UtilityService.GetDesc("FundPrefix", "aaDORDAVIOFundCalsavo", "qFundCode", strFundCode, "")
                    If strsubGLCode = "" Then
                        ' Each unknown fund is listed only once. With a list of F1, F2, the check
                        ' looks for ", F2, " inside ", F1, F2, ", so F2 is not added again.
                        If Not (", " & strErrorFund & ", ").Contains(", " & strFundCode & ", ") Then
                            strErrorFund = IIf(strErrorFund = "", strFundCode, strErrorFund & ", " & strFundCode)
                        End If
                    Else
                        Dim dr As DataRow = dtMJTrn.NewRow
                        dr("FundCode") = strFundCode
                        dr("Account") = Trim(CStr(ws.Cells(iRow, 2).Value & ""))
                        dr("AssetAccCode") = Trim(CStr(ws.Cells(iRow, 3).Value & ""))
                        dr("Currency") = Trim(CStr(ws.Cells(iRow, 4).Value & ""))
                        ' The GL code is built the same way as a manual line. No conversion lines
                        ' are added for uploaded lines, whatever their currency.
                        dr("GLCode") = strsubGLCode & "-" & dr("Currency") & dr("AssetAccCode") & "-" & dr("Account")
                        ' Val reads the leading number of the cell text, so 12abc gives 12 and a
                        ' blank or text cell gives 0.
                        dr("Debit") = Math.Round(Val(ws.Cells(iRow, 5).Value & ""), 2, MidpointRounding.AwayFromZero)
                        dr("Credit") = Math.Round(Val(ws.Cells(iRow, 6).Value & ""), 2, MidpointRounding.AwayFromZero)
                        dr("Description") = CStr(ws.Cells(iRow, 7).Value & "")
                        dr("GL") = dr("Account")
                        dtMJTrn.Rows.Add(dr)
                    End If
                    iRow += 1
                Loop

                ' The workbook is closed without saving and Excel is shut down once the sheet has
                ' been read.
                wb.Close(False)
                xlApp.Quit()
                xlApp = Nothing

                ' The journal takes the fund of its first line, as a single entry does.
                If dtMJTrn.Rows.Count > 0 Then
                    ' The fund editor shows the fund of the first uploaded line.
                    CmbFundCode.SetMyValue(dtMJTrn.Rows(0)("FundCode"))
                End If
                ' The unknown fund list is shown only when at least one fund was left out.
                lblErrorFundList.Text = MYLanguage.Str_FundList & ": " & strErrorFund
                lblErrorFundList.Visible = (strErrorFund <> "")

                ' Batch upload keeps the manual input groups closed and turns off single entry.
                btnSingleEntry.Enabled = False
                CType(gcLedger.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()
                CalculateChecking()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            ' The saved journal stays in the ledger grid until the screen is reset, so the grid is
            ' what is printed.
            GridView.ShowPrintPreview()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnSavePrint_Click(sender As Object, e As EventArgs) Handles btnSavePrint.Click
        Try
            ' The same checks as a plain save, except that a successful save also prints.
            If dtMJTrn.Rows.Count > 0 Then
                If Math.Round(calOutOfBalance.Value, 2, MidpointRounding.AwayFromZero) > 0 Then
                    XtraMessageBox.Show(MYLanguage.Str_LedgerNotBalance, MYLanguage.Str_LedgerNotBalTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    SaveMJTrn(True)
                End If
            Else
                XtraMessageBox.Show(MYLanguage.Str_NoLedgerEntry, MYLanguage.Str_NoRecord, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

#Region "Methods"

    ''' <summary>
    ''' Starts a new journal: no ledger lines, the business date as accounting date, and the fund,
    ''' ledger and optional groups closed until an entry mode is chosen.
    ''' </summary>
    Private Sub Init()
        ' Columns are added only once. Later resets clear the same table, so the grid binding
        ' stays in place.
        If dtMJTrn.Columns.Count = 0 Then
            QuickDTColumn(dtMJTrn, "FundCode|GLCode|Account|AssetAccCode|Debit,Double,0|Credit,Double,0|Description|GL|Currency")
            gcLedger.DataSource = dtMJTrn
        End If
        dtMJTrn.Clear()
        sJournalID = ""

        ' The reset locks the fund and date, so they are opened again right after for the new
        ' journal.
        ResetLedgerAndLockFundDetail()
        CmbFundCode.Enabled = True
        dtpAccDate.Enabled = True
        CmbFundCode.EditValue = Nothing
        CmbCurrency.EditValue = Nothing
        ' dtBoBizDate supplies the default accounting date.
        dtpAccDate.DateTime = dtBoBizDate
        txtReferenceID.Text = ""
        chkPymtJournal.Checked = False

        grpFund.Enabled = False
        grpLedger.Enabled = False
        grpOptional.Enabled = False
        gcLedger.Enabled = True
        btnSingleEntry.Enabled = True
        btnBatchUpload.Enabled = True
        btnMJournalSave.Enabled = True
        btnSavePrint.Enabled = True
        ' Print stays off until a journal has been saved.
        btnPrint.Enabled = False
        lblErrorFundList.Visible = False

        CalculateChecking()
    End Sub

    ''' <summary>
    ''' Totals the debit and credit of all ledger lines. The out-of-balance figure is their
    ''' difference whichever side is larger, so any difference above 0.005 stops a save.
    ''' </summary>
    Private Sub CalculateChecking()
        ' With debits of 100 and 50 against a credit of 149.99, the out-of-balance figure is 0.01
        ' and the journal cannot be saved.
        Dim dblTotalDebit As Double = 0
        Dim dblTotalCredit As Double = 0
        For Each dr As DataRow In dtMJTrn.Rows
            dblTotalDebit += CDbl(dr("Debit"))
            dblTotalCredit += CDbl(dr("Credit"))
        Next
        calTotalDebit.EditValue = Math.Round(dblTotalDebit, 2, MidpointRounding.AwayFromZero)
        calTotalCredit.EditValue = Math.Round(dblTotalCredit, 2, MidpointRounding.AwayFromZero)
        calOutOfBalance.EditValue = Math.Round(Math.Abs(dblTotalDebit - dblTotalCredit), 2, MidpointRounding.AwayFromZero)
    End Sub

    ''' <summary>
    ''' Clears the ledger editors for the next line. The fund and accounting date are locked, since
    ''' every line of the journal shares them; the currency stays open for lines in other currencies.
    ''' </summary>
    Private Sub ResetLedgerAndLockFundDetail()
        ' Clearing sGLCode makes the next Add build its GL code from the editors, unless an edit
        ' loads one again.
        sGLCode = ""
        CmbAccountCode.EditValue = Nothing
        cmbAssetAccCode.EditValue = Nothing
        cmbAssetAccCode.Enabled = True
        ' Index -1 leaves no ledger type chosen for the next line.
        CmbLedgerType.SelectedIndex = -1
        calAmount.EditValue = 0
        mmDescription.Text = ""

        CmbFundCode.Enabled = False
        dtpAccDate.Enabled = False
    End Sub

    ''' <summary>
    ''' Sends the ledger lines as one manual journal, pending approval, under the journal ID keyed in
    ''' or else a new run number; each line's key is the journal ID and its line number. A debit goes
    ''' as a positive amount and a credit as a negative one; the approval time stays the key-in time
    ''' until the journal is approved.
    ''' The saved journal stays on screen, locked, until the screen is reset; v_bPrint prints it.
    ''' </summary>
    Private Sub SaveMJTrn(ByVal v_bPrint As Boolean)
        Dim dtJournal As New PelnoVik.RS_Accounting.DsProGenBo.LorvoVexManualJournalTrnDataTable
        Dim strJournalID As String = Trim(txtReferenceID.Text)
        ' A blank reference ID takes a new run number of the MJ series.
        If strJournalID = "" Then
            strJournalID = PelnoVik.FendarenServices.UtilityService.GetFendarenRunNo("MJ")
        End If
        ' One time value is taken for all lines, so every line of the journal has the same key-in
        ' time.
        Dim dtKeyIn As Date = PelnoVik.FendarenServices.UtilityService.g_dtSysNow

        For i As Integer = 0 To dtMJTrn.Rows.Count - 1
            Dim drJournal As DataRow = dtJournal.NewRow
            drJournal("GLKey") = Strings.Left(strJournalID, 19 - Len("-" & (i + 1).ToString)) & "-" & (i + 1).ToString
            drJournal("JournalID") = strJournalID
            drJournal("GLCode") = dtMJTrn.Rows(i)("GLCode")
            drJournal("qFundCode") = dtMJTrn.Rows(i)("FundCode")
            drJournal("qCurrencyCode") = dtMJTrn.Rows(i)("Currency")
            drJournal("AccDate") = dtpAccDate.DateTime.Date
            drJournal("Description") = dtMJTrn.Rows(i)("Description")
            ' Decimal arithmetic gives the signed amount, so a credit of 50 is sent as -50.
            drJournal("Amount") = CDec(dtMJTrn.Rows(i)("Debit")) - CDec(dtMJTrn.Rows(i)("Credit"))
            drJournal("TrialBalanceRef") = ""
            drJournal("UnitPricingFlag") = 0
            drJournal("ApprovalStatus") = "P"
            drJournal("AppDtTime") = dtKeyIn
            drJournal("AppOrRejBy") = ""
            drJournal("AutoPostFlag") = 0
            drJournal("BCC") = ""
            drJournal("KeyInDate") = dtKeyIn
            drJournal("KeyInBy") = SecurityManager.CurrentUser.U_ID
            dtJournal.Rows.Add(drJournal)
        Next
        ' If the update throws, the locking below is not reached, so the screen stays open for
        ' another try.
        PelnoVik.FendarenServices.AccountingService.UpdateLorvoVexManualJournalTrn(dtJournal)

        ' The ID used is shown in the reference box and kept in sJournalID.
        sJournalID = strJournalID
        txtReferenceID.Text = sJournalID
        grpFund.Enabled = False
        grpLedger.Enabled = False
        grpOptional.Enabled = False
        gcLedger.Enabled = False
        btnSingleEntry.Enabled = False
        btnBatchUpload.Enabled = False
        btnMJournalSave.Enabled = False
        btnSavePrint.Enabled = False
        btnPrint.Enabled = True
        XtraMessageBox.Show(MYLanguage.Str_SuccessfullySaved & vbNewLine & MYLanguage.Lbl_JournalID & " " & sJournalID, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Printing after the save calls the print handler directly.
        If v_bPrint Then
            btnPrint_Click(btnPrint, EventArgs.Empty)
        End If
    End Sub

#End Region


End Class
