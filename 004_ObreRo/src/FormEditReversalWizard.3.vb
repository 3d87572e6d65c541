' Drives a wizard that edits or reverses transactions. Next on the criteria page runs a fund,
' stock or transaction-mode search into DTTran. In settlement-only mode it also loads DTSett and
' links it under DTTran as a master-detail grid. SelectedPageChanging then checks each step, loads
' the related transactions of the chosen row into DTRelatedTrn, and sets a row filter on its
' default view; SelectedPageChanged copies the rows that pass into the status grid. Form fields
' such as bValidated, irowSelected, g_bSettOnly and sSelection carry state between these handlers.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Model
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_WelneRio.DsProGenBo
Imports PelnoVik.RS_CALSAVOBond.dsCALSAVOBond

Partial Public Class FormEditReversalWizard
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub WizardEditReversalTran_NextClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardEditReversalTran.NextClick
        Try
            ' The page name picks the work. Only the criteria page runs the search; the PgStatus
            ' case does nothing here.
            Select Case CType(CType(e, DevExpress.XtraWizard.WizardPageEventArgs).Page, Control).Name
                Case "PgTrnCriteria"
                    ' The settlement-only flag is stored now because SelectedPageChanging reads
                    ' g_bSettOnly, not the check box, to choose between the related-transaction
                    ' path and the settlement path.
                    g_bSettOnly = chkSettOnly.Checked
                    dvpByFund.Validate()
                    dvpByStock.Validate()
                    dvpByTradeDt.Validate()
                    dvpbyTrnMethod.Validate()
                    ' If any required choice is blank, bValidated is set to False. While it is
                    ' False, SelectedPageChanging cancels every page change, so the wizard stays
                    ' on the criteria page.
                    If CmbProduct.EditValue = "" Or CmbStep2Action.EditValue = "" Or cmbOptions.EditValue = "" Or (dtpTradeDate.Text = "") Then
                        bValidated = False
                        Return
                    Else
                        bValidated = True
                    End If

                    ' The option index picks one search filter and passes Nothing for the others:
                    ' 0 uses the fund, 1 the stock, 2 the transaction mode. Any other index
                    ' returns without a new search, and bValidated stays True.
                    Select Case cmbOptions.SelectedIndex
                        Case 0
                            DTTran = FendarenServices.WelneRioService.GetTrnbyFundStockTradeDTProdType(CmbStep3Fund.EditValue, Nothing, CmbProduct.EditValue, Nothing, dtpTradeDate.DateTime)
                        Case 1
                            DTTran = FendarenServices.WelneRioService.GetTrnbyFundStockTradeDTProdType(Nothing, CmbStep3Stock.EditValue, CmbProduct.EditValue, Nothing, dtpTradeDate.DateTime)
                        Case 2
                            DTTran = FendarenServices.WelneRioService.GetTrnbyFundStockTradeDTProdType(Nothing, Nothing, CmbProduct.EditValue, cmbTrnMode.EditValue, dtpTradeDate.DateTime)
                        Case Else
                            Return
                    End Select
                    ' With the first action chosen, the view keeps only rows whose expenses equal
                    ' their three fee parts. For example, VAT 10 + BrokerageFee 100 + StampDuty 5
                    ' gives 115: a row with TranExpenses 115 is shown, and one with 120 is hidden.
                    If CmbStep2Action.SelectedIndex = 0 Then
                        DTTran.DefaultView.RowFilter = "TranExpenses = (VAT + BrokerageFee + StampDuty) "

                    End If

                    ' In normal mode the grid shows the filtered default view as a flat list with
                    ' the focused row highlighted, so the focused row marks the chosen
                    ' transaction.
                    If chkSettOnly.Checked = False Then
                        gcTransaction.DataSource = DTTran.DefaultView
                        gvTransaction.OptionsSelection.EnableAppearanceFocusedRow = True
                        gvTransaction.OptionsSelection.EnableAppearanceFocusedCell = True
                    Else

                        ' In settlement-only mode the settlements for the trade date and fund are
                        ' loaded as the detail level.
                        DTSett = FendarenServices.WelneRioService.GetSettlement4Reversal(dtpTradeDate.DateTime, CmbStep3Fund.EditValue)

                        ' Rselect starts False on every settlement row. Moving past the
                        ' related-transaction page later keeps only rows the user has ticked True.
                        DTSett.Columns.Add("Rselect", GetType(Boolean))
                        For i As Integer = 0 To DTSett.Rows.Count - 1
                            DTSett.Rows(i)("Rselect") = False
                        Next

                        ' DTTran becomes Tables(0) and DTSett becomes Tables(1); the index lookups
                        ' below rely on this order.
                        Dim ds As New DataSet
                        ds.Tables.Add(DTTran)
                        ds.Tables.Add(DTSett)

                        Dim dc1 As System.Data.DataColumn = ds.Tables(0).Columns("SettleID")
                        Dim dc2 As System.Data.DataColumn = ds.Tables(0).Columns("qEventTrxID")
                        Dim dc3 As System.Data.DataColumn = ds.Tables(1).Columns("qSettleID")
                        ' The key pairs qEventTrxID with SettleID, so two transaction rows may
                        ' share a settlement ID but not the same pair.
                        ds.Tables(0).PrimaryKey = New DataColumn() {dc2, dc1}
                        ' Add a relationship between the two tables.
                        ds.Relations.Add("Settlement", dc1, dc3, False)

                        ' Focus highlighting is turned off in this mode because settlements are
                        ' picked through their Rselect ticks, not by focus.
                        gcTransaction.DataSource = ds.Tables(0)
                        gvTransaction.OptionsSelection.EnableAppearanceFocusedRow = False
                        gvTransaction.OptionsSelection.EnableAppearanceFocusedCell = False
                        ' The level name must equal the relation name "Settlement" so that the
                        ' grid shows gvSettlementRev as the detail view of each transaction.
                        gcTransaction.LevelTree.Nodes.Add("Settlement", gvSettlementRev)
                    End If
                    gvTransaction.BestFitColumns()


                Case "PgStatus"

            End Select

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; Throw then keeps
            ' the original stack. Otherwise the error is handled by the policy and the wizard
            ' carries on.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub WizardEditReversalTran_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageChangedEventArgs) Handles WizardEditReversalTran.SelectedPageChanged
        Dim dtFromList As New DataTable
        Select Case CType(CType(e, DevExpress.XtraWizard.WizardPageEventArgs).Page, System.Windows.Forms.Control).Name
            Case "PgStatus"
                ' Only the related-transaction path sets gvStatus as the main view. The settlement
                ' path switches to gvSettStatus and fills the grid itself, so it skips this block.
                If gcStatus.MainView Is gvStatus Then
                    PgStatus.DescriptionText = "Please wait while the transactions is being process"
                    PgStatus.Text = "Proccessing status"
                    dtFromList = DTRelatedTrn.Clone

                    ' ToTable copies only the rows that pass the RowFilter set when leaving for
                    ' PgStatus: all rows, or those with Selection = True. This replaces the Clone
                    ' above. The related list, seen again on Back, then shows all its rows.
                    dtFromList = DTRelatedTrn.DefaultView.ToTable
                    DTRelatedTrn.DefaultView.RowFilter = ""

                    ' Status is a new column, set to 0 on every row before processing starts.
                    Dim dtColStatus As New Data.DataColumn("Status", GetType(Double))

                    dtFromList.Columns.Add(dtColStatus)

                    For i As Integer = 0 To dtFromList.Rows.Count - 1
                        dtFromList.Rows(i)("Status") = 0
                        ' The reversal date defaults to each row's accounting date.
                        dtFromList.Rows(i)("RevDate") = dtFromList.Rows(i)("AccDate")
                    Next i

                    gcStatus.DataSource = dtFromList
                End If
        End Select
    End Sub

    Private Sub WizardEditReversalTran_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles WizardEditReversalTran.SelectedPageChanging
        Try
            ' The step gate comes first: while the criteria have not passed on Next, no page
            ' change of any kind, Back included, goes ahead.
            Dim DT As aaBndSecurityPdfDataTable = New aaBndSecurityPdfDataTable

            If bValidated = False Then
                e.Cancel = True
                Exit Sub
            End If

            Select Case CType(e.Page, Control).Name
                Case "PgTrnSelection"
                    Dim sTitle As String = ""
                    ' A selection code starting with "E" means edit; any other code is treated as
                    ' reverse. The same test picks the wording on later pages too.
                    If sSelection.StartsWith("E") Then
                        sTitle = MYLanguage.Str_Edit
                    Else
                        sTitle = MYLanguage.Stt_Reverse
                    End If
                    ' The move is blocked only when both the transaction and the settlement tables
                    ' are empty.
                    If DTTran.Rows.Count < 1 And DTSett.Rows.Count < 1 Then
                        MsgBox(MYLanguage.Str_NoRecordFound, MsgBoxStyle.Information, MYLanguage.Str_NoRecord)
                        e.Cancel = True
                        Exit Sub
                    Else
                        If CType(e, DevExpress.XtraWizard.WizardPageChangedEventArgs).Direction = DevExpress.XtraWizard.Direction.Forward Then

                            PgTrnSelection.DescriptionText = String.Format("{0} {1}", MYLanguage.Hdr_TransactionSelectionDesc, sTitle)
                        End If
                    End If
                Case "PgRelatedTrn"
                    If g_bSettOnly = False Then
                        If CType(e, DevExpress.XtraWizard.WizardPageChangedEventArgs).Direction = DevExpress.XtraWizard.Direction.Forward Then
                            ' irowSelected comes from the focused-row handler. A value below 0, or
                            ' no focused row, means nothing has been chosen yet.
                            If gvTransaction.GetFocusedRow Is Nothing Or irowSelected < 0 Then
                                MsgBox(MYLanguage.Str_SelectRecordtoProceed, MsgBoxStyle.Information, MYLanguage.Str_BndHoldingNilTitle)
                                e.Cancel = True
                                Exit Sub
                            End If


                            ' Setting gvStatus here is what later tells SelectedPageChanged to
                            ' build the status list from DTRelatedTrn.
                            gcStatus.MainView = gvStatus
                            btnRun.Visible = True
                            Dim sMstrid As String
                            sMstrid = gvTransaction.GetRowCellValue(irowSelected, "MasterBuyID").ToString
                            ' The related transactions are all those sharing the chosen row's
                            ' MasterBuyID and accounting date. The table is fetched again on every
                            ' forward move, so the columns added below are always new to it.
                            DTRelatedTrn = FendarenServices.WelneRioService.GetTrnbyMstBuyIDAccDate(sMstrid, gvTransaction.GetRowCellValue(irowSelected, "AccDate"))
                            Dim BndBondPdfDataTable As aaBndSecurityPdfDataTable = FendarenServices.CALSAVOBondService.GetBndSecurityByStockCode(gvTransaction.GetRowCellValue(irowSelected, "qStockCode"))

                            Dim dtColLCDMin As New Data.DataColumn("LCDMin", GetType(Date))
                            DTRelatedTrn.Columns.Add(dtColLCDMin)

                            Dim dtColLCDMax As New Data.DataColumn("LCDMax", GetType(Date))
                            DTRelatedTrn.Columns.Add(dtColLCDMax)

                            Dim dtColNCDMin As New Data.DataColumn("NCDMin", GetType(Date))
                            DTRelatedTrn.Columns.Add(dtColNCDMin)

                            Dim dtColNCDMax As New Data.DataColumn("NCDMax", GetType(Date))
                            DTRelatedTrn.Columns.Add(dtColNCDMax)

                            Dim dtColAccrInt As New Data.DataColumn("AccrInt", GetType(Double))
                            DTRelatedTrn.Columns.Add(dtColAccrInt)

                            ' Each row gets a 60-day window around its coupon dates. For example,
                            ' an LCD of 1 June gives an LCDMin of 2 May and an LCDMax of 1 July.
                            For i As Integer = 0 To DTRelatedTrn.Rows.Count - 1
                                DTRelatedTrn(i)("LCDMin") = DateAdd(DateInterval.Day, -30, DTRelatedTrn(i).LCD)
                                DTRelatedTrn(i)("LCDMax") = DateAdd(DateInterval.Day, 30, DTRelatedTrn(i).LCD)
                                DTRelatedTrn(i)("NCDMin") = DateAdd(DateInterval.Day, -30, DTRelatedTrn(i).NCD)
                                DTRelatedTrn(i)("NCDMax") = DateAdd(DateInterval.Day, 30, DTRelatedTrn(i).NCD)

                                ' The amounts are made positive whatever their stored sign.
                                DTRelatedTrn(i)("UnitFaceValue") = Math.Abs(DTRelatedTrn(i)("UnitFaceValue"))
                                DTRelatedTrn(i)("CostSC") = Math.Abs(DTRelatedTrn(i)("CostSC"))
                                DTRelatedTrn(i)("SCNetProceed") = Math.Abs(DTRelatedTrn(i)("SCNetProceed"))
                                DTRelatedTrn(i)("TranExpenses") = Math.Abs(DTRelatedTrn(i)("TranExpenses"))
                                ' The absolute value is taken of the sum, not of each part:
                                ' TranIncome 100 with TranPreAcq -30 gives 70, and -120 with -30
                                ' gives 150.
                                DTRelatedTrn(i)("AccrInt") = Math.Abs(DTRelatedTrn(i)("TranIncome") + DTRelatedTrn(i)("TranPreAcq"))

                                ' For transaction codes ending in S or M, in any case, the yield
                                ' shown is the sell yield.
                                If DTRelatedTrn(i)("qTrnCode").ToString.ToUpper.EndsWith("S") Or DTRelatedTrn(i)("qTrnCode").ToString.ToUpper.EndsWith("M") Then
                                    DTRelatedTrn(i)("TranYTM") = DTRelatedTrn(i)("SellYTM")
                                End If

                            Next
                            gcRelatedTrnEdit.DataSource = DTRelatedTrn
                            gvRelatedTrnEdit.BestFitColumns()
                            ' Selection is added after binding, and only the row whose qEventTrxID
                            ' matches the chosen transaction starts True. The "Selection = True"
                            ' filter on the PgStatus step keeps the ticked rows.
                            Dim dtColSelect As New Data.DataColumn("Selection", GetType(Boolean))
                            DTRelatedTrn.Columns.Add(dtColSelect)

                            For i As Integer = 0 To DTRelatedTrn.Rows.Count - 1

                                If DTRelatedTrn(i)("qEventTrxID") = gvTransaction.GetRowCellValue(irowSelected, "qEventTrxID") Then

                                    DTRelatedTrn(i)("Selection") = True
                                Else
                                    DTRelatedTrn(i)("Selection") = False

                                End If

                            Next i

                            ' The label and the first radio option are worded for edit or for
                            ' reverse, to match the chosen action.
                            If sSelection.StartsWith("E") Then
                                lblRelatedTrn.Text = String.Format(MYLanguage.Str_RelatedTransContent, MYLanguage.Str_Edit)
                                rgpSelection.Properties.Items.Item(0).Description = MYLanguage.Str_RelatedTrnsEditAll
                            Else
                                lblRelatedTrn.Text = String.Format(MYLanguage.Str_RelatedTransContent, MYLanguage.Stt_Reverse)
                                rgpSelection.Properties.Items.Item(0).Description = MYLanguage.Str_RelatedTrnsReverseAll
                            End If
                        End If


                    Else

                        ' Settlement-only mode has no related-transaction step. Back goes to the
                        ' selection page, and Forward jumps to the status page instead. Because
                        ' this happens inside this case, the PgStatus confirmation below is not
                        ' reached in the same change.
                        If CType(e, DevExpress.XtraWizard.WizardPageChangedEventArgs).Direction = DevExpress.XtraWizard.Direction.Backward Then
                            e.Page = PgTrnSelection
                        Else

                            e.Page = PgStatus
                            PgStatus.DescriptionText = "Please select the date you wish to reverse then click next"
                            PgStatus.Text = "Select reversal date"
                            gcStatus.MainView = gvSettStatus

                            ' Only the settlements the user ticked in the detail grid are copied
                            ' to dtTemp. If none are ticked, the move is cancelled.
                            DTSett.DefaultView.RowFilter = "Rselect = True"
                            Dim dtTemp As DataTable = DTSett.DefaultView.ToTable

                            If dtTemp.Rows.Count < 1 Then
                                MsgBox(MYLanguage.Str_SettReverseSelect, MsgBoxStyle.Information, MYLanguage.Str_BndHoldingNilTitle)
                                e.Cancel = True
                                Exit Sub

                            End If
                            For i As Integer = 0 To dtTemp.Rows.Count - 1
                                ' Each reversal date starts as the accounting date, for the user
                                ' to change on the status page.
                                dtTemp.Rows(i)("RevDate") = dtTemp.Rows(i)("AccDate")
                            Next i
                            gcStatus.DataSource = dtTemp
                            gvSettStatus.BestFitColumns()
                            ' The run button is hidden in this mode.
                            btnRun.Visible = False

                        End If
                    End If

                Case "PgStatus"
                    If CType(e, DevExpress.XtraWizard.WizardPageChangedEventArgs).Direction = DevExpress.XtraWizard.Direction.Forward Then

                        btnRun.Enabled = True

                        Dim sConfirmtn As String
                        If sSelection.StartsWith("E") Then
                            sConfirmtn = MYLanguage.Str_ConfirmEdit
                        Else
                            sConfirmtn = MYLanguage.Str_ConfirmReverse
                        End If

                        ' Option 0 processes every related transaction. Any other option keeps
                        ' only rows with Selection True. SelectedPageChanged then copies this
                        ' filtered view into the status list and clears the filter.
                        If rgpSelection.SelectedIndex = 0 Then
                            sConfirmtn = sConfirmtn & MYLanguage.Str_AllBndTransaction
                            DTRelatedTrn.DefaultView.RowFilter = ""
                        Else
                            sConfirmtn = sConfirmtn & MYLanguage.Str_SelectedBndTrans
                            DTRelatedTrn.DefaultView.RowFilter = "Selection = True"

                        End If
                        ' Cancel keeps the wizard on the current page, every related transaction
                        ' listed again, and nothing is processed.
                        If MsgBox(sConfirmtn, MsgBoxStyle.OkCancel, MYLanguage.Str_Confirmation) = MsgBoxResult.Cancel Then

                            DTRelatedTrn.DefaultView.RowFilter = ""
                            e.Cancel = True
                            Exit Sub

                        End If

                    End If
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub gvTransaction_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvTransaction.CellValueChanged
    End Sub

    ''' <summary>
    ''' This handler is shared by the transaction grid and the settlement detail grid, so a focus
    ''' change in either one updates irowSelected.
    ''' </summary>
    Private Sub gvTransaction_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvTransaction.FocusedRowChanged, gvSettlementRev.FocusedRowChanged
        Try
            ' A handle of -1 leaves the last stored row in place.
            If e.FocusedRowHandle <> -1 Then
                irowSelected = e.FocusedRowHandle
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


End Class
