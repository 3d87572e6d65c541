' Event handlers for a unit pricing screen. The pricing mode combo decides which filters are
' enabled. It also picks which grid view is shown (the banded single-fund grid or the multiclass
' grid) and sets the multiclass type filter string sMCType. Then it reloads rows through FillGrid
' for the pricing date. Generation reads the chosen rows from whichever view the mode uses and
' builds comma-separated fund and valuation-date lists for ProcessUnitPricing, then posts the
' returned messages through UpdListMesg. The handlers share the bSelect flag, which keeps
' multiclass row toggling from re-entering itself, and the View and sMCType fields, which the mode
' handler must set before FillGrid runs. Several buttons only open modal dialogs.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraReports.UI
Imports CrystalDecisions.Windows.Forms
Imports FendarenCommonLib.ModClientUtility
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid
Imports DevExpress.Spreadsheet
Imports DevExpress.Data
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

Partial Public Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Sets the pricing date to the business date GetBoBizDate returns for the chosen cycle's item
    ''' index. When that changes the date, the date editor's own change handler reloads the grid.
    ''' </summary>
    Private Sub CmbFundCycle_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFundCycle.EditValueChanged
        Try
            DateEditPricingDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(CmbFundCycle.ItemIndex, 0)
        Catch ex As Exception
            ' The exception is passed to the "PresentationPolicy" exception policy and rethrown
            ' only when the policy says so; otherwise it is swallowed and the screen stays as it
            ' was.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' In multiclass modes 4 to 7, "check all" works on gvMultiClass's row selection, which is what
    ''' BtnGenerate_Click reads in those modes. In every other mode it writes the chkSelect cell of
    ''' BandedGridView1 instead.
    ''' </summary>
    Private Sub CheckAll_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckAll.EditValueChanged
        Dim intCnt As Integer

        Select Case cboPricingMode.SelectedIndex
            Case 4, 5, 6, 7
                ' Stops the SelectionChanged handler from toggling the focused row while rows are
                ' selected in bulk; its Finally sets the flag back after each row.
                For intCnt = 0 To gvMultiClass.RowCount - 1
                    bSelect = False
                    If CheckAll.EditValue = True Then
                        gvMultiClass.SelectRow(intCnt)
                    Else
                        gvMultiClass.UnselectRow(intCnt)
                    End If
                Next
                ' Restored after the loop so that later user clicks toggle rows again; with zero
                ' rows the loop does nothing and the flag is still set to True.
                bSelect = True
            Case Else
                ' Rows are walked by index from 0 to RowCount - 1, so with an empty grid nothing
                ' changes; the same chkSelect column is what generation later tests row by row.
                If CheckAll.EditValue = True Then
                    For intCnt = 0 To BandedGridView1.RowCount - 1
                        BandedGridView1.SetRowCellValue(intCnt, "chkSelect", True)
                    Next
                Else
                    For intCnt = 0 To BandedGridView1.RowCount - 1
                        BandedGridView1.SetRowCellValue(intCnt, "chkSelect", False)
                    Next
                End If
        End Select
    End Sub

    ''' <summary>
    ''' All three radio groups share this handler and rerun the full pricing mode setup, so any flag
    ''' change re-applies the enables and reloads the grid.
    ''' </summary>
    Private Sub RadioGrpCloseFlag_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioGrpCloseFlag.SelectedIndexChanged, RadioGrpUTFlag.SelectedIndexChanged, RadioGrpUPType.SelectedIndexChanged
        cboPricingMode_EditValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Fires for programmatic date changes too, such as those made by the mode and cycle handlers,
    ''' so one user action can lead to more than one FillGrid call.
    ''' </summary>
    Private Sub DateEditPricingDate_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditPricingDate.EditValueChanged
        FillGrid(DateEditPricingDate.DateTime)
    End Sub

    ''' <summary>
    ''' Checking sets the fund group through SetMyValue("ALLFUNDS") and unchecking clears it to an
    ''' empty string. The mode handler's CheckAllFunds.Checked = False can reach this handler as
    ''' well, clearing the group and reloading.
    ''' </summary>
    Private Sub CheckAllFunds_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllFunds.EditValueChanged
        If CheckAllFunds.Checked = True Then
            CmbFundGrp.SetMyValue("ALLFUNDS")
        Else
            CmbFundGrp.EditValue = ""
        End If

        FillGrid(DateEditPricingDate.DateTime)
    End Sub

    ''' <summary>
    ''' Report parameters are one semicolon-joined string "user;company;date", with the business
    ''' date from GetBoBizDate(0, 0) formatted by String.Format's default conversion. The report
    ''' path is the CrystalReportPath company setting with the file name appended directly, so the
    ''' setting has to end with a path separator.
    ''' </summary>
    Private Sub BtnPrintUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim [cDate] As DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            Dim cFileName As String = FendarenServices.UtilityService.GetCompanySetting("CrystalReportPath") & "crUPPublishPriceStandard.rpt"
            ViewReport(String.Format("{0};{1};{2}", SecurityManager.CurrentUser.U_ID, g_CurrentCompanyID, [cDate]), cFileName, Me.Controls)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The dialog is modal and the grid is not reloaded after it closes; the same holds for the
    ''' other dialog buttons below, so a refresh needs Show or a filter change.
    ''' </summary>
    Private Sub BtnChangeDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChangeDate.Click
        Try
            Dim frmInput As New FormUnitPricingChangeValDate
            frmInput.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CheckForeign_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForeign.EditValueChanged
        FillGrid(DateEditPricingDate.DateTime)
    End Sub

    Private Sub btnPriceChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriceChange.Click
        Try
            Dim frmInput As New FormUnitPricingDateInput
            frmInput.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnUpdDormant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdDormant.Click
        Try
            Dim frmInput As New FormUnitPricingDormant
            frmInput.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnEODLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEODLock.Click
        Try
            Dim frmEOD As New FormUnitPricingEODLockCtrl
            frmEOD.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnMultiClassCALSAVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiClassCALSAVO.Click
        Try
            Dim frmMC As New FormUnitPricingMultiClassCalsavo
            frmMC.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnJournalCALSAVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUPJournalCALSAVO.Click
        Try
            Dim frmJr As New FormUnitPricingJournalCalsavo
            frmJr.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' A selection change on the multiclass grid toggles the focused row: a selected row is
    ''' unselected and an unselected one is selected. bSelect is cleared before SelectRow or
    ''' UnselectRow because those calls raise SelectionChanged again, and the nested call would
    ''' otherwise toggle the row straight back.
    ''' </summary>
    Private Sub gvMultiClass_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles gvMultiClass.SelectionChanged
        Try
            If CStr(gvMultiClass.GetFocusedRowCellValue(gccMCFundCode)) IsNot Nothing And bSelect = True Then
                bSelect = False
                If gvMultiClass.IsRowSelected(gvMultiClass.FocusedRowHandle) = True Then
                    gvMultiClass.UnselectRow(gvMultiClass.FocusedRowHandle)
                Else
                    gvMultiClass.SelectRow(gvMultiClass.FocusedRowHandle)
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        Finally
            ' Reset on every exit, including when the guard was already False. That is why the
            ' bulk loop in CheckAll_EditValueChanged has to clear the flag again before each row.
            bSelect = True
        End Try
    End Sub

    Private Sub btnPubMCCur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUPMCCur.Click
        Try
            Dim frmMC As New FormUnitPricingMultiClassCur
            frmMC.ShowDialog()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Each mode sets control enables, SetPriceMode, View and sMCType, then calls FillGrid. The
    ''' grid's MainView is switched to View only after the Select, so FillGrid runs while the
    ''' previous view is still shown.
    ''' </summary>
    Private Sub cboPricingMode_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPricingMode.EditValueChanged
        Try
            Select Case cboPricingMode.SelectedIndex
                ' Mode 0 locks the date to the cycle's business date and disables cycle and group.
                ' CheckAllFunds.Enabled is left as the previous mode set it.
                Case 0
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = True
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = False
                    DateEditPricingDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(CmbFundCycle.ItemIndex, 0)
                    SetPriceMode(False)
                    CmbFundCycle.Enabled = False
                    CmbFundGrp.Enabled = False
                    CheckAllFunds.Checked = False
                    View = BandedGridView1
                    sMCType = "(0,3,4)"
                    FillGrid(DateEditPricingDate.DateTime)


                ' Mode 1 is like mode 0 but lets the date be edited, calls SetPriceMode(True) and
                ' enables All Funds.
                Case 1
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = True
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = True
                    SetPriceMode(True)
                    CmbFundCycle.Enabled = False
                    CmbFundGrp.Enabled = False
                    CheckAllFunds.Checked = False
                    CheckAllFunds.Enabled = True
                    View = BandedGridView1
                    sMCType = "(0,3,4)"
                    FillGrid(DateEditPricingDate.DateTime)

                ' Mode 2 enables all three radio groups, cycle, group and Show. It does not assign
                ' View or sMCType, so both keep what the previous mode set; after mode 4, for
                ' example, the multiclass grid stays with "(1)".
                Case 2
                    RadioGrpCloseFlag.Enabled = True
                    RadioGrpUTFlag.Enabled = True
                    RadioGrpUPType.Enabled = True
                    DateEditPricingDate.Enabled = True
                    SetPriceMode(False)
                    BtnShow.Enabled = True
                    CmbFundCycle.Enabled = True
                    CmbFundGrp.Enabled = True
                    CheckAllFunds.Enabled = True
                    FillGrid(DateEditPricingDate.DateTime)

                ' Mode 3 empties the fund group and unchecks and disables All Funds, so the list
                ' starts with no group chosen.
                Case 3
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = False
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = True
                    SetPriceMode(True)
                    CmbFundCycle.Enabled = True
                    CmbFundGrp.Enabled = True
                    CheckAllFunds.Checked = False
                    CheckAllFunds.Enabled = False
                    CmbFundGrp.EditValue = ""
                    View = BandedGridView1
                    sMCType = "(0,3,4)"
                    FillGrid(DateEditPricingDate.DateTime)

                ' Modes 4 and 6 use the multiclass grid with the group disabled. The IIf maps 4 to
                ' "(1)" and 6 to "(4)"; these match the type values generation compares against.
                Case 4, 6
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = False
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = True
                    SetPriceMode(True)
                    CmbFundCycle.Enabled = True
                    CmbFundGrp.Enabled = False
                    CheckAllFunds.Checked = False
                    CheckAllFunds.Enabled = True
                    View = gvMultiClass
                    sMCType = IIf(cboPricingMode.SelectedIndex = 4, "(1)", "(4)")
                    FillGrid(DateEditPricingDate.DateTime)

                ' Modes 5 and 7 are like 4 and 6 but enable and clear the fund group and disable
                ' All Funds; 5 maps to "(1)" and 7 to "(4)".
                Case 5, 7
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = False
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = True
                    SetPriceMode(True)
                    CmbFundCycle.Enabled = True
                    CmbFundGrp.Enabled = True
                    CheckAllFunds.Checked = False
                    CheckAllFunds.Enabled = False
                    CmbFundGrp.EditValue = ""
                    View = gvMultiClass
                    sMCType = IIf(cboPricingMode.SelectedIndex = 5, "(1)", "(4)")
                    FillGrid(DateEditPricingDate.DateTime)

                ' Any other index, including -1 when nothing is selected, acts like mode 0 but
                ' with sMCType "(0,3)" and All Funds enabled.
                Case Else
                    RadioGrpCloseFlag.Enabled = False
                    RadioGrpUTFlag.Enabled = False
                    RadioGrpUPType.Enabled = False
                    DateEditPricingDate.Enabled = False
                    DateEditPricingDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(CmbFundCycle.ItemIndex, 0)
                    SetPriceMode(False)
                    CmbFundCycle.Enabled = False
                    CmbFundGrp.Enabled = False
                    CheckAllFunds.Checked = False
                    CheckAllFunds.Enabled = True
                    View = BandedGridView1
                    sMCType = "(0,3)"
                    FillGrid(DateEditPricingDate.DateTime)

            End Select

            GridMain.MainView = View

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnShow.Click
        Try
            FillGrid(DateEditPricingDate.DateTime)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Generation turns the selected rows into comma-separated fund and valuation-date lists and
    ''' calls ProcessUnitPricing. Its results are posted to the message list and summed up in a
    ''' message box, and then the grid is reloaded.
    ''' </summary>
    Private Sub BtnGenerate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGenerate.Click
        Try
            Dim bStartNew As Boolean = False
            Dim nRowCount, nRow, nRowFund As Integer
            Dim cListFund, cListValDate As String
            Dim cErrMessage, cErrMsgFromResv As String
            Dim cListErrMsg As String
            Dim cErrOutMessage As String
            Dim cErrOutMsgFromResv As String

            cListFund = ""
            cListValDate = ""
            cErrMessage = ""
            cErrMsgFromResv = ""
            cListErrMsg = ""
            cErrOutMessage = ""
            cErrOutMsgFromResv = ""

            MemoEditFail.Text = ""
            MemoEditSuccess.Text = ""
            MemoEditGeneral.Text = ""
            ' The wait form is hidden again on every early Exit Sub and in the Catch. On the
            ' normal path it is hidden once inside the branch and once more after the Select.
            ShowWaitForm(True)
            SetWaitFormText("Unit Pricing - Generate NAV Price", "Generating NAV Price.")

            Dim intMCType As Integer
            Select Case cboPricingMode.SelectedIndex

                Case 4, 5, 6, 7

                    ' Modes 4 and 5 give type 1 and modes 6 and 7 give type 4, the same values the
                    ' mode handler put into sMCType.
                    If cboPricingMode.SelectedIndex = 4 Or cboPricingMode.SelectedIndex = 5 Then
                        intMCType = 1       'multiclass with journal
                    Else
                        intMCType = 4       'multiclass without journal
                    End If

                    ' Sorting by UPMultiClassType in the journal modes orders the children inside
                    ' each group by class type, and that is the order in which their codes and
                    ' dates enter the lists.
                    If cboPricingMode.SelectedIndex = 4 Or cboPricingMode.SelectedIndex = 5 Then
                        gvMultiClass.Columns("UPMultiClassType").SortOrder = ColumnSortOrder.Ascending
                    End If

                    Dim nRowHandle As Integer
                    ' Only selected group rows are processed; selected data rows are skipped. Each
                    ' group gets fresh lists and its own ProcessUnitPricing call.
                    Dim selectedPublishRows() As Integer = gvMultiClass.GetSelectedRows()

                    For nRow = 0 To selectedPublishRows.Count - 1

                        cListFund = ""
                        cListValDate = ""
                        bStartNew = False

                        If gvMultiClass.IsGroupRow(selectedPublishRows(nRow)) Then

                            'for multiclass all classes and with journals

                            If cboPricingMode.SelectedIndex = 4 Or cboPricingMode.SelectedIndex = 5 Then

                                ' GetChildRowCount minus one is the last child index, so a group
                                ' with three children loops over 0 to 2. In the journal modes this
                                ' pass adds every child whatever its class type.
                                nRowCount = gvMultiClass.GetChildRowCount(selectedPublishRows(nRow)) - 1

                                For nRowFund = 0 To nRowCount

                                    nRowHandle = gvMultiClass.GetChildRowHandle(selectedPublishRows(nRow), nRowFund)

                                    If Trim(cListFund) = "" Then
                                        cListFund = gvMultiClass.GetRowCellValue(nRowHandle, "qFundCode").ToString
                                    Else
                                        cListFund = cListFund & "," & gvMultiClass.GetRowCellValue(nRowHandle, "qFundCode").ToString
                                    End If

                                    If Trim(cListValDate) = "" Then
                                        If Not IsDBNull(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate")) Then
                                            ' Dates are written with a day without leading zero,
                                            ' the culture's short month name and a four-digit
                                            ' year, and they are added only for rows whose
                                            ' qValDate is not DBNull.
                                            cListValDate = Format(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate"), "d-MMM-yyyy")
                                        End If
                                    Else
                                        If Not IsDBNull(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate")) Then
                                            cListValDate = cListValDate & "," & Format(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate"), "d-MMM-yyyy")
                                        End If
                                    End If
                                Next nRowFund
                            End If

                            'for multiclass all classes and without journals

                            If cListValDate <> "" Or (cboPricingMode.SelectedIndex = 6 Or cboPricingMode.SelectedIndex = 7) Then
                                ' This pass runs when a date has been found, or always in modes 6
                                ' and 7, and adds only children whose UPMultiClassType equals
                                ' intMCType. CDbl throws on a non-numeric type value, and the
                                ' outer Catch then reports it.
                                nRowCount = gvMultiClass.GetChildRowCount(selectedPublishRows(nRow)) - 1

                                For nRowFund = 0 To nRowCount

                                    nRowHandle = gvMultiClass.GetChildRowHandle(selectedPublishRows(nRow), nRowFund)
                                    If CDbl(gvMultiClass.GetRowCellValue(nRowHandle, "UPMultiClassType").ToString) = intMCType Then
                                        If Trim(cListFund) = "" Then
                                            cListFund = gvMultiClass.GetRowCellValue(nRowHandle, "qFundCode").ToString
                                        Else
                                            cListFund = cListFund & "," & gvMultiClass.GetRowCellValue(nRowHandle, "qFundCode").ToString
                                        End If

                                        If Trim(cListValDate) = "" Then
                                            If Not IsDBNull(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate")) Then
                                                cListValDate = Format(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate"), "d-MMM-yyyy")
                                            End If
                                        Else
                                            If Not IsDBNull(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate")) Then
                                                cListValDate = cListValDate & "," & Format(gvMultiClass.GetRowCellValue(nRowHandle, "qValDate"), "d-MMM-yyyy")
                                            End If
                                        End If
                                    End If
                                Next nRowFund
                            End If

                            ' With no dated child, the user confirms starting a new record. On Yes
                            ' the pricing date is added once per child, so three children give
                            ' three comma-separated copies of the same date. On No the whole run
                            ' stops, including groups not yet reached, and earlier groups'
                            ' messages are never posted.
                            If cListValDate = "" Then
                                If MsgBox("Are You sure Start New Unit Trust Record for " & cListFund & " ?", vbYesNo Or vbQuestion, "New Unit Trust Fund") = vbYes Then
                                    bStartNew = True
                                    nRowCount = gvMultiClass.GetChildRowCount(selectedPublishRows(nRow)) - 1

                                    For nRowFund = 0 To nRowCount
                                        nRowHandle = gvMultiClass.GetChildRowHandle(selectedPublishRows(nRow), nRowFund)

                                        If Trim(cListValDate) = "" Then
                                            cListValDate = DateEditPricingDate.DateTime.ToString("d-MMM-yyyy")
                                        Else
                                            cListValDate = cListValDate & "," & DateEditPricingDate.DateTime.ToString("d-MMM-yyyy")
                                        End If
                                    Next nRowFund
                                Else
                                    ShowWaitForm(False)
                                    Exit Sub
                                End If
                            End If

                            '-------------------------------------------------------------------------------
                            'call procedure to process selected funds / classes for pricing

                            If FendarenServices.UnitPricingService.ProcessUnitPricing(cListFund, cListValDate, cErrOutMessage, cErrOutMsgFromResv, True, bStartNew) = False Then
                                cErrMessage = String.Format("Error - Fail to Generate Unit Pricing : ") & cErrOutMessage & "-" & cErrOutMsgFromResv
                                UpdListMesg(cErrMessage)
                                ShowWaitForm(False)
                                Exit Sub
                            End If

                            ' Messages from each group are joined with no separator between them.
                            cListErrMsg = cListErrMsg & cErrOutMessage
                            cErrMsgFromResv = cErrMsgFromResv & cErrOutMsgFromResv
                        End If
                    Next nRow

                    UpdListMesg(cListErrMsg)
                    UpdListMesg(cErrMsgFromResv)
                    ShowWaitForm(False)

                    ' Only the reserve-side messages decide which box appears; text in cListErrMsg
                    ' alone still ends with "Unit Pricing Generated".
                    If Trim(cErrMsgFromResv) <> "" Then
                        MsgBox("Error Message Detected, check Message List For Details", MsgBoxStyle.Critical, "Unit Pricing Error")
                    Else
                        MsgBox("Unit Pricing Generated", MsgBoxStyle.Information, "Unit Pricing")
                    End If

                ' Rows whose chkSelect is set are gathered into one fund list and sent in a single
                ' call. With no row checked, both lists stay empty, so the new-record prompt
                ' appears with an empty fund name.
                Case Else
                    For nRow = 0 To BandedGridView1.RowCount - 1
                        If BandedGridView1.GetRowCellValue(nRow, "chkSelect") Then
                            If Trim(cListFund) = "" Then
                                cListFund = BandedGridView1.GetRowCellValue(nRow, "qFundCode").ToString
                                If Not IsDBNull(BandedGridView1.GetRowCellValue(nRow, "qValDate")) Then
                                    ' A date is added only when the row has one. The list stays
                                    ' empty while no dated row has been seen.
                                    cListValDate = Format(BandedGridView1.GetRowCellValue(nRow, "qValDate"), "d-MMM-yyyy")
                                End If
                            Else
                                cListFund = cListFund & "," & BandedGridView1.GetRowCellValue(nRow, "qFundCode").ToString
                                ' Later rows add a date only when they have one, with a comma only
                                ' once the list has started.
                                If Not IsDBNull(BandedGridView1.GetRowCellValue(nRow, "qValDate")) Then
                                    If Trim(cListValDate) = "" Then
                                        cListValDate = Format(BandedGridView1.GetRowCellValue(nRow, "qValDate"), "d-MMM-yyyy")
                                    Else
                                        cListValDate = cListValDate & "," & Format(BandedGridView1.GetRowCellValue(nRow, "qValDate"), "d-MMM-yyyy")
                                    End If
                                End If
                            End If
                        End If
                    Next nRow

                    ' When no checked row had a date, a confirmed new record gets the pricing date
                    ' once, however many funds are in the list.
                    If cListValDate = "" Then
                        If MsgBox("Are You sure Start New Unit Trust Record for " & cListFund & " ?", vbYesNo Or vbQuestion, "New Unit Trust Fund") = vbYes Then
                            cListValDate = DateEditPricingDate.DateTime.ToString("d-MMM-yyyy")
                            bStartNew = True
                        Else
                            ShowWaitForm(False)
                            Exit Sub
                        End If
                    End If

                    ' On success both returned messages are posted and the box depends on the
                    ' reserve-side text. On failure only the combined error is posted and no box
                    ' is shown.
                    If FendarenServices.UnitPricingService.ProcessUnitPricing(cListFund, cListValDate, cErrOutMessage, cErrOutMsgFromResv, False, bStartNew) Then
                        UpdListMesg(cErrOutMessage)
                        UpdListMesg(cErrOutMsgFromResv)
                        ShowWaitForm(False)

                        If Trim(cErrOutMsgFromResv) <> "" Then
                            MsgBox("Error Message Detected, check Message List For Details", MsgBoxStyle.Critical, "Unit Pricing Error")
                        Else
                            MsgBox("Unit Pricing Generated", MsgBoxStyle.Information, "Unit Pricing")
                        End If
                    Else
                        cErrMessage = String.Format("Error - Fail to Generate Unit Pricing : ") & cErrOutMessage & "-" & cErrOutMsgFromResv
                        UpdListMesg(cErrMessage)
                    End If

            End Select

            ShowWaitForm(False)

            ' The grid is reloaded after both paths; the Exit Sub paths return before reaching
            ' this point.
            FillGrid(DateEditPricingDate.DateTime)

        Catch ex As Exception
            ' Unlike the other handlers, errors here skip the exception policy and are shown
            ' directly in a message box after the wait form is hidden.
            ShowWaitForm(False)
            MessageBox.Show(ex.Message, MYLanguage.Hdr_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
