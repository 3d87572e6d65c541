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
    ''' Adds the ledger line from the editors to dtMJTrn. A line in a currency other than the fund's
    ''' also adds two conversion rows on account 999999.
    ''' </summary>
    Private Sub btnAddLedger_Click(sender As Object, e As EventArgs) Handles btnAddLedger.Click
        Try
            If dvpFundDetail.Validate Then
                If dvpLedger.Validate Then

                    ' This branch re-adds an edited conversion row. The currency comes from the
                    ' stored GLCode, which conversion rows build as prefix-CCY000-999999, so the
                    ' first three characters of the part taken by GetParam are the currency.
                    If sGLCode <> "" And CmbAccountCode.EditValue = "999999" Then
                        Dim dr As DataRow
                        dr = dtMJTrn.NewRow
                        dr("FundCode") = CmbFundCode.EditValue
                        dr("GLCode") = sGLCode
                        dr("Account") = CmbAccountCode.EditValue.ToString
                        dr("AssetAccCode") = "000"
                        ' Index 0 is debit; any other selection posts a credit.
                        If CmbLedgerType.SelectedIndex = "0" Then
                            ' Amounts are rounded to 2 places away from zero, so 10.005 becomes
                            ' 10.01.
                            dr("Debit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                            dr("Credit") = 0
                        Else
                            dr("Debit") = 0
                            dr("Credit") = Math.Round(calAmount.Value, 2, MidpointRounding.AwayFromZero)
                        End If
                        dr("Description") = mmDescription.Text
                        dr("GL") = CmbAccountCode.EditValue
                        dr("Currency") = Strings.Left(FendarenCommonLib.ClassCommonLib.GetParam(sGLCode, "-", 2), 3).ToString
                        dtMJTrn.Rows.Add(dr)
                    Else
                        'Add row manually for input 
                        Dim dr As DataRow
                        dr = dtMJTrn.NewRow
                        dr("FundCode") = CmbFundCode.EditValue
                        Dim strGLCode As String
                        Dim strsubGLCode As String
                        strsubGLCode = PelnoVik.FendarenServices.UtilityService.GetDesc("FundPrefix", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")
                        ' GLCode is built as prefix-currency+asset code-account. For example,
                        ' "F1", "USD", "001" and "400100" give "F1-USD001-400100".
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


                        ' A line in another currency is balanced in its own currency by an
                        ' opposite row on 999999. A same-side row in the fund currency then
                        ' carries the converted amount.
                        If CmbCurrency.EditValue.ToString <> strFundCurrency Then
                            Dim iFXSource As Integer
                            iFXSource = PelnoVik.FendarenServices.UtilityService.GetDesc("FXSource", "aaDORDAVIOFundCalsavo", "qFundCode", CmbFundCode.Text, "")
                            'Find Exchange Rate between strFundCurrency & Currency
                            Dim dblExchangeRate As Double
                            ' The amount is divided by this rate below. For example, 100.00 at a
                            ' rate of 4 gives 25.00 in the fund currency.
                            dblExchangeRate = PelnoVik.FendarenServices.UtilityService.GetExchangeRate(dtpAccDate.DateTime, strFundCurrency, CmbCurrency.EditValue.ToString,
                                                                                   1, "O", 3, "", "", iFXSource)

                            Dim drConvert As DataRow
                            drConvert = dtMJTrn.NewRow
                            drConvert("FundCode") = CmbFundCode.EditValue
                            drConvert("GLCode") = strsubGLCode & "-" & CmbCurrency.EditValue & "000" & "-" & "999999"
                            drConvert("Account") = "999999"
                            drConvert("AssetAccCode") = "000"
                            ' This row takes the opposite side from the entered line, for the same
                            ' amount, so the foreign currency nets to zero.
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


                            Dim drConvert2 As DataRow
                            drConvert2 = dtMJTrn.NewRow
                            drConvert2("FundCode") = CmbFundCode.EditValue
                            drConvert2("GLCode") = strsubGLCode & "-" & strFundCurrency & "000" & "-" & "999999"
                            drConvert2("Account") = "999999"
                            drConvert2("AssetAccCode") = "000"
                            If CmbLedgerType.SelectedIndex = "0" Then
                                ' A rate of zero would divide by zero, so the converted row posts
                                ' 0 instead.
                                If dblExchangeRate = 0 Then
                                    drConvert2("Debit") = 0
                                Else
                                    drConvert2("Debit") = Math.Round(calAmount.Value / dblExchangeRate, 2, MidpointRounding.AwayFromZero)
                                End If
                                drConvert2("Credit") = 0
                                ' From here calAmount holds the converted fund-currency amount,
                                ' not the amount the user typed.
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

                            ' After a foreign line is added, the currency editor is switched to
                            ' the fund currency.
                            CmbCurrency.SetMyValue(strFundCurrency)
                        End If
                    End If

                    CType(gcLedger.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

                    CalculateChecking()

                    ResetLedgerAndLockFundDetail()
                    CmbAccountCode.Focus()
                End If
            Else
                CmbFundCode.Focus()
            End If
        Catch ex As Exception
            ' The exception is rethrown only when the PresentationPolicy asks for it. Otherwise it
            ' is handled there and the screen stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnMJournalSave_Click(sender As Object, e As EventArgs) Handles btnMJournalSave.Click
        Try
            Dim boOverwrite As Boolean
            Dim CycDay As Integer
            Dim BizEndDay As DateTime

            If dtMJTrn.Rows.Count > 0 Then
                ' The check uses the rounded value, so an out-of-balance under 0.005 does not
                ' block the save. Only a value greater than zero stops it here.
                If Math.Round(calOutOfBalance.Value, 2, MidpointRounding.AwayFromZero) > 0 Then
                    XtraMessageBox.Show(MYLanguage.Str_LedgerNotBalance, MYLanguage.Str_LedgerNotBalTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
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

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Try
            If e.Button.Index = 1 Then
                'delete row
                If XtraMessageBox.Show(MYLanguage.Str_DeleteLedgerEntry, MYLanguage.Stt_Delete, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' The grid row handle is used as the index into dtMJTrn. This only matches
                    ' while the grid shows the rows in table order.
                    dtMJTrn(GridView.FocusedRowHandle).Delete()
                    CalculateChecking()
                End If

            ElseIf e.Button.Index = 0 Then
                'Edit row
                XtraMessageBox.Show(MYLanguage.Str_EditLedgerEntry, MYLanguage.Str_Reminder, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Rows with no FundCode text are skipped, so nothing is loaded for edit.
                If GridView.GetRowCellDisplayText(GridView.FocusedRowHandle, "FundCode") <> String.Empty Then
                    ' A row can only be edited while the currency editor shows that row's
                    ' currency.
                    If dtMJTrn(GridView.FocusedRowHandle)("Currency") = CmbCurrency.EditValue Then
                        'load row for edit
                        CmbAccountCode.SetMyValue(dtMJTrn(GridView.FocusedRowHandle)("GL"))
                        cmbAssetAccCode.SetMyValue(dtMJTrn(GridView.FocusedRowHandle)("AssetAccCode"))
                        mmDescription.Text = dtMJTrn(GridView.FocusedRowHandle)("Description")
                        ' Only a positive debit loads as a debit. A row with zero on both sides
                        ' reloads as a credit.
                        If dtMJTrn(GridView.FocusedRowHandle)("Debit") > 0 Then
                            CmbLedgerType.SelectedIndex = 0
                            calAmount.Value = dtMJTrn(GridView.FocusedRowHandle)("Debit")
                        Else
                            CmbLedgerType.SelectedIndex = 1
                            calAmount.Value = dtMJTrn(GridView.FocusedRowHandle)("Credit")
                        End If
                        ' Conversion rows keep their exact GLCode through an edit, using the
                        ' 999999 branch of the add. Other rows clear sGLCode so their GLCode is
                        ' rebuilt from the editors.
                        If dtMJTrn(GridView.FocusedRowHandle)("GL") = "999999" Then
                            sGLCode = dtMJTrn(GridView.FocusedRowHandle)("GLCode")
                        Else
                            sGLCode = ""
                        End If


                        ' Editing means removing the row and loading it into the editors. The line
                        ' is gone until it is added again.
                        dtMJTrn(GridView.FocusedRowHandle).Delete()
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
            ' Single entry opens the manual input groups and turns off batch upload.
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


End Class
