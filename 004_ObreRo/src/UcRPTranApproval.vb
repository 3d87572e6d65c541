' Lists one compliance asset class's transactions for one business date in a grid, lets the
' current user approve the selected ones, and shows what is left of that user's approval limit for
' each company. Load sets bSylero and calls Initial(True). Changing the class combo or the date
' calls RefresnTransaction, which picks one Load*Trn loader by combo index, binds its DataTable to
' GridTran and then recalculates the limits. Each selection change calls RefreshLimit again, so
' the limit labels always subtract the rows currently selected. BtnApprove_Click reads those label
' texts back as numbers, saves approvals through the services and reloads with Initial(False).
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOCompliance

Public Class UcRPTranApproval

    ''' <summary>
    ''' Only the Load handler sets this flag, and RefreshLimit is the only code that reads it.
    ''' </summary>
    Private bSylero As Boolean = False
    ''' <summary>
    ''' Called once from the constructor. SetColumn overwrites several of these captions for MJ and
    ''' restores them from the same MYLanguage values in its Else branch, so a caption changed here
    ''' must also be changed there.
    ''' </summary>
    Private Sub ApplyUIText()
        GvColAppStatus.Caption = MYLanguage.Col_ApprovalStatus
        GvColDealID.Caption = MYLanguage.Col_DealID
        GvColCompanyID.Caption = MYLanguage.Col_CompanyID
        GvColTrnCode.Caption = MYLanguage.Col_TranCode
        GvColFundCode.Caption = MYLanguage.Col_FundCode
        GvColStockCode.Caption = MYLanguage.Col_StockCode
        GvColStockName.Caption = MYLanguage.Col_StockName
        GvColOrderQty.Caption = MYLanguage.Col_OrderUnit
        GvColOrderPrice.Caption = MYLanguage.Col_Price
        GvColProceed.Caption = MYLanguage.Col_NetProceed
        GvColCPCode.Caption = MYLanguage.Col_CounterParty
        GvColDealer.Caption = MYLanguage.Col_Dealer
        GvColApproved.Caption = MYLanguage.Col_Approved
        GvColRemark.Caption = MYLanguage.Col_Remarks
        GvColTradeDate.Caption = MYLanguage.Col_TradeDate

        LblBizDate.Text = MYLanguage.Lbl_BusinessDate
        LblCategories.Text = MYLanguage.Lbl_Category
        BtnApprove.Text = MYLanguage.Btn_Approve
        BtnDelegate.Text = MYLanguage.Btn_DelegateLimit
        BtnApprovedTran.Text = MYLanguage.Btn_ApprovedTransaction

        BtnApprove.SuperTip = GetSuperTips(MYLanguage.Stt_Approve, MYLanguage.Stc_ApproveTransaction)
        BtnApprovedTran.SuperTip = GetSuperTips(MYLanguage.Stt_ApprovedTransaction, MYLanguage.Stc_ApprovedTransaction)
        BtnDelegate.SuperTip = GetSuperTips(MYLanguage.Stt_Delegate, MYLanguage.Stc_DelegateLimit)
        DtBizDate.SuperTip = GetSuperTips(MYLanguage.Stt_BusinessDate, MYLanguage.Stc_BusinessDate)
        CmbCAClass.SuperTip = GetSuperTips(MYLanguage.Stt_ComplianceAssetClass, MYLanguage.Stc_AssetClass)
    End Sub


    ''' <summary>
    ''' InitializeComponent has to run before ApplyUIText, because the controls it captions are
    ''' created there. As in every handler of this class, the exception is rethrown only when the
    ''' PresentationPolicy handler returns True; otherwise execution goes on after the Catch.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()

            ApplyUIText()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub UcRPTranApproval_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' bSylero switches RefreshLimit to the fixed SL and ST company pair instead of the
            ' per-user limit rows.
            If FendarenServices.UtilityService.GetCompanySetting("GlobalID") = "SL" Then
                bSylero = True
            Else
                bSylero = False
            End If
            ' Initial(True) clears the class selection and sets the date range, so the grid stays
            ' empty until the user picks a class.
            Initial(True)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' SetColumn runs before the reload, so captions and visibility already match the chosen class
    ''' when the loader binds its table.
    ''' </summary>
    Private Sub CmbProductType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCAClass.SelectedIndexChanged
        Try
            SetColumn()
            RefresnTransaction()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Only the data depends on the date. The column layout depends on the class alone, so
    ''' SetColumn is not called here.
    ''' </summary>
    Private Sub DtBizDate_EditValueChanged(sender As Object, e As EventArgs) Handles DtBizDate.EditValueChanged
        Try
            RefresnTransaction()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' The dialog is modal. Limits are recalculated after it closes, because the delegation data
    ''' read by ApprovalLimitWithDelegationTo and SumDelegatedLimitFromUser may have changed while
    ''' it was open.
    ''' </summary>
    Private Sub BtnDelegate_Click(sender As Object, e As EventArgs) Handles BtnDelegate.Click
        Try
            Dim objForm As New FormLimitDelegateLimitList
            objForm.ShowDialog()
            RefreshLimit()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in this order: something is selected, no selected deal was keyed in by the
    ''' approver, then a class-specific branch. Any failed check cancels the whole batch, not just
    ''' the offending row.
    ''' </summary>
    Private Sub BtnApprove_Click(sender As Object, e As EventArgs) Handles BtnApprove.Click
        Try
            ' The values are grid row handles. The loops below skip negative handles, which the
            ' grid uses for group rows.
            Dim selectedRows As Integer() = GridViewTran.GetSelectedRows()
            If selectedRows.Count <= 0 Then
                MessageBox.Show(MYLanguage.Str_NoCheckedTrade, MYLanguage.Str_Warning, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            For Each _i As Integer In selectedRows
                ' The comparison is an exact string match between the row's DealerKeyInBy and the
                ' logged-in user ID, and one match blocks every selected row. LoadMJTrn fills
                ' DealerKeyInBy from KeyInBy. For the other classes the value comes from the
                ' loaded position table.
                If _i > -1 AndAlso GridViewTran.GetRowCellValue(_i, "DealerKeyInBy").ToString = SecurityManager.CurrentUser.U_ID Then
                    MessageBox.Show("Dealer ID must be different with Approver ID", MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next
            ' Index 5 is MJ. The same combo indexes are hard-coded in RefresnTransaction,
            ' SetColumn and SumApprovedTransactionByCompany, so reordering the combo items means
            ' changing all four.
            Select Case CmbCAClass.SelectedIndex
                Case 5  'MJ
                    For Each _nRows As Integer In selectedRows
                        ' In LoadMJTrn, Approved is False only for ApprovalStatus "P", so only
                        ' those journals pass this check.
                        If CBool(GridViewTran.GetRowCellValue(_nRows, "Approved")) Then
                            MessageBox.Show(MYLanguage.Str_SelectionContainsApprovedTrade, MYLanguage.Str_InvalidSelection, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    Next

                    ' After confirmation each journal is approved by its own service call, keyed
                    ' by DealID (which holds JournalID). No approval limit is checked for MJ.
                    If MessageBox.Show(MYLanguage.Str_ConfirmApproveSelectedTransaction, MYLanguage.Str_Confirm, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        For Each _nRows As Integer In selectedRows
                            If _nRows > -1 Then
                                FendarenServices.AccountingService.ApproveByJournalID(GridViewTran.GetRowCellValue(_nRows, "DealID").ToString)
                            End If
                        Next
                        MessageBox.Show(MYLanguage.Str_SuccessfullySaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Initial(False) reloads the grid without resetting the class or the date,
                        ' so the rows just approved fall out under the Approved = False filter.
                        Initial(False)
                    End If
                Case Else
                    ' "N/A" is written only by RefreshLimit_Standard when the user has neither an
                    ' own limit nor a delegated one. In SL mode both labels always hold numbers,
                    ' so this check cannot stop an SL user.
                    If CBool(FendarenServices.UtilityService.GetCompanySetting("TranApprovalLimit")) AndAlso LblLimit1Amt.Text = "N/A" Then
                        MessageBox.Show(MYLanguage.Str_NoTransactionApproval, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    ' The label texts already have the selected rows' proceeds subtracted by
                    ' SumCheckedTotal. Example: a limit of 1,000,000 with 600,000 already approved
                    ' and 500,000 selected shows -100,000.00, so the check below refuses the
                    ' batch. A label that reports Visible False counts as 0, and so does a label
                    ' inside a hidden PnLimit.
                    Dim dLimit1 As Double = 0
                    Dim dLimit2 As Double = 0
                    If LblLimit1Amt.Visible Then
                        ' CDbl parses the text FormatNumber produced, grouping separators
                        ' included, under the same current culture.
                        dLimit1 = CDbl(LblLimit1Amt.Text)
                    End If
                    If LblLimit2Amt.Visible Then
                        dLimit2 = CDbl(LblLimit2Amt.Text)
                    End If

                    If dLimit1 < 0 Or dLimit2 < 0 Then
                        MessageBox.Show(MYLanguage.Str_TransactionTotalMoreThanApprovalLimit, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    For Each _nRows As Integer In selectedRows
                        ' A row is accepted only if this user has not approved it yet and it still
                        ' needs approvals. The loaders set Approved True both for the user's own
                        ' earlier approval and for a met tier.
                        If _nRows > -1 AndAlso (CBool(GridViewTran.GetRowCellValue(_nRows, "Approved")) Or Not CBool(GridViewTran.GetRowCellValue(_nRows, "AppCountRequired"))) Then
                            MessageBox.Show(MYLanguage.Str_SelectionContainsApprovedTrade, MYLanguage.Str_InvalidSelection, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    Next
                    If MessageBox.Show(MYLanguage.Str_ConfirmApproveSelectedTransaction, MYLanguage.Str_Confirm, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Approvals are recorded as new FoDORDAVIOApprovalTrn rows, one per selected
                        ' deal.
                        Dim dtApprovalTrn As New DsProRskMo.FoDORDAVIOApprovalTrnDataTable
                        For Each _nRows As Integer In selectedRows
                            If _nRows > -1 Then
                                Dim rowApprovalTrn As DsProRskMo.FoDORDAVIOApprovalTrnRow = dtApprovalTrn.NewFoDORDAVIOApprovalTrnRow
                                With rowApprovalTrn
                                    ' A separate "APR" run number is requested for each row,
                                    ' before the single save call.
                                    .qApprovalID = FendarenServices.UtilityService.GetFendarenRunNo("APR")
                                    .qEventTrxID = GridViewTran.GetRowCellValue(_nRows, "DealID").ToString
                                    ' The combo text is stored here.
                                    ' SumApprovedTransactionByCompany passes that same text for
                                    ' BND totals, so approvals under index 0, 3 or 4 are counted
                                    ' per class.
                                    .ComplianceAssetClass = CmbCAClass.Text
                                    ' The trade date is converted through its string form, so
                                    ' CDate parses it with the current culture.
                                    .TradeDate = CDate(GridViewTran.GetRowCellValue(_nRows, "TradeDate").ToString)
                                    .qFundCode = GridViewTran.GetRowCellValue(_nRows, "qFundCode").ToString
                                    .qStockCode = GridViewTran.GetRowCellValue(_nRows, "qStockCode").ToString
                                    ' The signed Proceed value is stored, whereas SumCheckedTotal
                                    ' counts its absolute value against the limit. For EQT rows
                                    ' that this user has not approved, Proceed was seeded from the
                                    ' position's NetProceed.
                                    .NetProceed = CDec(GridViewTran.GetRowCellValue(_nRows, "Proceed").ToString)
                                    .ApprovedTime = FendarenServices.UtilityService.g_dtSysNow
                                    .ApprovedBy = SecurityManager.CurrentUser.U_ID
                                    .Remark = GridViewTran.GetRowCellValue(_nRows, "AppRemark").ToString
                                    ' ReversalFlag starts False on every new approval.
                                    .ReversalFlag = False
                                    .KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                                    .KeyInBy = SecurityManager.CurrentUser.U_ID

                                    dtApprovalTrn.Rows.Add(rowApprovalTrn)
                                End With
                            End If


                        Next
                        ' The success message and the reload come only after the save returns. The
                        ' reload re-reads the approval counts, so the tier status of each deal is
                        ' shown again.
                        FendarenServices.CALSAVOComplianceService.UpdateFoDORDAVIOApprovalTrn(dtApprovalTrn)
                        MessageBox.Show(MYLanguage.Str_SuccessfullySaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Initial(False)
                    End If
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the limit labels equal to the limit minus the current selection, which
    ''' BtnApprove_Click relies on. It runs even when limits are switched off, and then the labels
    ''' stay inside the hidden panel.
    ''' </summary>
    Private Sub GridViewTran_SelectionChanged(sender As Object, e As SelectionChangedEventArgs) Handles GridViewTran.SelectionChanged
        Try
            RefreshLimit()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The list opens for the same business date. Afterwards the grid is reloaded, so the Approved
    ''' flags and approval counts are read again.
    ''' </summary>
    Private Sub BtnApprovedTran_Click(sender As Object, e As EventArgs) Handles BtnApprovedTran.Click
        Try
            Dim objForm As New FormRPTranApprovedTranList
            objForm.SetParameters(DtBizDate.DateTime.Date)
            objForm.ShowDialog()
            RefresnTransaction()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#Region "Function"
    ''' <summary>
    ''' v_bNew True resets the class and the date for a first load, and False only reloads the data.
    ''' Both paths then apply the company settings. TranApproval off disables the screen,
    ''' TranApprovalLimit toggles the limit panel, and TranApprovalType controls the order columns.
    ''' SetColumn runs last and can hide those columns again for MJ.
    ''' </summary>
    Private Sub Initial(ByVal v_bNew As Boolean)
        If v_bNew Then
            ' With index -1, RefresnTransaction matches no case and loads nothing, and SetColumn
            ' takes its Else branch.
            CmbCAClass.SelectedIndex = -1
            ' The picker is limited to the range between the two GetBoBizDate results, and it
            ' starts at the upper bound.
            DtBizDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            DtBizDate.Properties.MinValue = FendarenServices.UtilityService.GetBoBizDate(0, -1)
            DtBizDate.Properties.MaxValue = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            ' This filter hides approved rows. A row counts as approved once this user has
            ' approved it or its tier is met, so a deal that still waits for other approvers also
            ' disappears for a user who has already approved it.
            GridViewTran.ActiveFilterString = "Approved = False"
        Else
            RefresnTransaction()
        End If
        ' CBool needs each setting text to parse as a Boolean or a number. A setting that does not
        ' parse throws, and the exception goes to the presentation policy.
        If CBool(FendarenServices.UtilityService.GetCompanySetting("TranApproval")) Then
            If CBool(FendarenServices.UtilityService.GetCompanySetting("TranApprovalLimit")) Then
                PnLimit.Visible = True
                BtnDelegate.Visible = True
                RefreshLimit()
            Else
                PnLimit.Visible = False
                BtnDelegate.Visible = False
            End If
        Else
            ' DisableAll does not end the method; the column setup below still runs.
            DisableAll()
        End If

        ' The order quantity and price columns show only when the setting is exactly "ORDER".
        ' SetColumn repeats this test for non-MJ classes.
        If FendarenServices.UtilityService.GetCompanySetting("TranApprovalType") = "ORDER" Then
            GvColOrderQty.Visible = True
            GvColOrderPrice.Visible = True
        Else
            GvColOrderQty.Visible = False
            GvColOrderPrice.Visible = False
        End If
        SetColumn()
    End Sub
#End Region
#Region "Disable"
    ''' <summary>
    ''' Used only when the TranApproval setting is off. Nothing in this class sets these controls
    ''' back to Enabled, so the screen stays locked for its lifetime.
    ''' </summary>
    Private Sub DisableAll()
        Try
            DtBizDate.Enabled = False
            CmbCAClass.Enabled = False
            GridTran.Enabled = False
            BtnDelegate.Enabled = False
            BtnApprovedTran.Enabled = False
            BtnApprove.Enabled = False
            PnLimit.Visible = False
            BtnDelegate.Visible = False

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region
#Region "Transaction Calculation"
    ''' <summary>
    ''' All four labels are hidden first, so values from an earlier class or company do not linger.
    ''' The remaining amount is Max(own limit, or 0 if delegated away, delegation received) minus
    ''' today's approved total minus the selected total. Example: own limit 500,000 not delegated
    ''' and 800,000 received gives 800,000. With 300,000 approved and 100,000 selected, it shows
    ''' 400,000.00.
    ''' </summary>
    Private Sub RefreshLimit()

        Try
            LblLimit1.Visible = False
            LblLimit1Amt.Visible = False
            LblLimit2.Visible = False
            LblLimit2Amt.Visible = False
            If bSylero = True Then
                LblLimit1.Visible = True
                LblLimit1Amt.Visible = True
                LblLimit2.Visible = True
                LblLimit2Amt.Visible = True

                LblLimit1.Text = MYLanguage.Str_TransactionApprovalLimit & " (SL) :"
                LblLimit2.Text = MYLanguage.Str_TransactionApprovalLimit & " (ST) :"

                Dim dtApprovalLimit1 As New dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
                ' In SL mode both the SL and ST lines are always shown. A company with no limit
                ' row for the user falls back to the received delegation alone, through Max(0, …).
                dtApprovalLimit1 = FendarenServices.CALSAVOComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text, "SL")
                If dtApprovalLimit1.Rows.Count > 0 Then
                    ' FormatNumber uses 2 decimals, a leading zero, a minus sign rather than
                    ' parentheses, and the default grouping. BtnApprove_Click can therefore read
                    ' the value back with CDbl and test it for below zero.
                    LblLimit1Amt.Text = FormatNumber(Math.Max(ApprovalLimitWithDelegationTo(dtApprovalLimit1.Item(0).ApprovalLimit, "SL"), SumDelegatedLimitFromUser("SL")) - SumApprovedTransactionByCompany("SL") - SumCheckedTotal("SL"), 2, TriState.True, TriState.False, TriState.UseDefault)
                Else
                    LblLimit1Amt.Text = FormatNumber(Math.Max(0, SumDelegatedLimitFromUser("SL")) - SumApprovedTransactionByCompany("SL") - SumCheckedTotal("SL"), 2, TriState.True, TriState.False, TriState.UseDefault)

                End If

                ' The ST line follows the same formula as the SL line above.
                Dim dtApprovalLimit As New dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
                dtApprovalLimit = FendarenServices.CALSAVOComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text, "ST")
                If dtApprovalLimit.Rows.Count > 0 Then
                    LblLimit2Amt.Text = FormatNumber(Math.Max(ApprovalLimitWithDelegationTo(dtApprovalLimit.Item(0).ApprovalLimit, "ST"), SumDelegatedLimitFromUser("ST")) - SumApprovedTransactionByCompany("ST") - SumCheckedTotal("ST"), 2, TriState.True, TriState.False, TriState.UseDefault)
                Else
                    LblLimit2Amt.Text = FormatNumber(Math.Max(0, SumDelegatedLimitFromUser("ST")) - SumApprovedTransactionByCompany("ST") - SumCheckedTotal("ST"), 2, TriState.True, TriState.False, TriState.UseDefault)
                End If
                ' A negative remainder turns crimson, which is the same condition that makes
                ' BtnApprove_Click refuse the batch.
                If CDbl(LblLimit1Amt.Text) < 0 Then
                    LblLimit1Amt.ForeColor = Color.Crimson
                Else
                    LblLimit1Amt.ForeColor = Color.Black
                End If
                If CDbl(LblLimit2Amt.Text) < 0 Then
                    LblLimit2Amt.ForeColor = Color.Crimson
                Else
                    LblLimit2Amt.ForeColor = Color.Black
                End If
            Else
                RefreshLimit_Standard()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' BND classes (indexes 0, 3 and 4) pass the combo text, EQT passes no class, and cash or any
    ''' other index adds 0, so those limits subtract only the current selection. If the policy
    ''' swallows an exception, the function falls through and returns 0, as do the other Double
    ''' helpers here.
    ''' </summary>
    Private Function SumApprovedTransactionByCompany(ByVal v_sCompanyID As String) As Double
        Try
            Select Case CmbCAClass.SelectedIndex
                Case 0, 3, 4 'BND
                    Return FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(SecurityManager.CurrentUser.U_ID, DtBizDate.DateTime.Date, v_sCompanyID, CmbCAClass.Text)
                Case 1  'CSH
                    Return 0
                Case 2  'EQT
                    Return FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(SecurityManager.CurrentUser.U_ID, DtBizDate.DateTime.Date, v_sCompanyID)
                Case Else
                    Return 0
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' The service's value for the current user, the class text, the company and the business date
    ''' becomes the second argument of Math.Max. With no own limit row it is the whole effective
    ''' limit.
    ''' </summary>
    Private Function SumDelegatedLimitFromUser(ByVal v_sCompanyID As String) As Double
        Try
            Return FendarenServices.CALSAVOComplianceService.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text, v_sCompanyID, DtBizDate.DateTime.Date)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' The rows are enriched for the grid with several service calls per row. The extra columns are
    ''' added only when rows exist, so an empty result is bound as it is. Callers ignore the return
    ''' value.
    ''' </summary>
    Private Function LoadEQTTrn()
        Try
            Dim dtEQTPosition As New RS_MelbeVel.DsProEqtFo.FoEqtPositionTrnDataTable
            dtEQTPosition = FendarenServices.MelbeVelService.GetFoEqtPositionTrnForTranApproval(CmbCAClass.Text, DtBizDate.DateTime.Date)
            If dtEQTPosition.Rows.Count > 0 Then
                ' These added columns carry the names the grid columns and BtnApprove_Click read,
                ' so every loader has to supply the same set.
                dtEQTPosition.Columns.Add("DealID", GetType(String))
                dtEQTPosition.Columns.Add("AppStatus", GetType(String))
                dtEQTPosition.Columns.Add("AppRemark", GetType(String))
                dtEQTPosition.Columns.Add("Proceed", GetType(Double))
                dtEQTPosition.Columns.Add("AppCountRequired", GetType(Boolean))
                dtEQTPosition.Columns.Add("Approved", GetType(Boolean))
                dtEQTPosition.Columns.Add("CompanyID", GetType(String))
                dtEQTPosition.Columns.Add("StockName", GetType(String))
                For Each _row As Object In dtEQTPosition.Rows
                    _row("DealID") = _row("qStkTrnID")
                    ' GetDesc looks up the display text by code and returns "" when nothing
                    ' matches.
                    _row("StockName") = FendarenServices.UtilityService.GetDesc("StockName", "aaDORDAVIOSecurityCalsavo", "qStockCode", _row("qStockCode").ToString, "")
                    _row("CompanyID") = FendarenServices.UtilityService.GetDesc("qCompanyID", "aaDORDAVIOFundCalsavo", "qFundCode", _row("qFundCode").ToString, "")
                    If FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID) > 0 Then 'Update value id transaction already approved by user before
                        _row("Approved") = True
                        Dim dtApp As New RS_CALSAVOCompliance.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
                        dtApp = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID)
                        If dtApp.Rows.Count > 0 Then
                            ' For a deal this user already approved, the remark and the proceeds
                            ' shown come from the user's own approval record, not from the current
                            ' position values.
                            _row("AppRemark") = dtApp.Item(0).Remark
                            _row("Proceed") = dtApp.Item(0).NetProceed
                        End If
                    Else
                        _row("Approved") = False
                        _row("AppRemark") = ""
                        _row("Proceed") = _row("NetProceed")
                    End If
                    ' This count covers every approval of the deal by any user, whereas the check
                    ' above counts only this user's approvals.
                    Dim nCountAppTrnID As Double = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByID(_row("DealID"))
                    ' The setting text is converted implicitly to Double. With TranApproval off it
                    ' is replaced by 0 just below.
                    Dim nApprovalTierTotal As Double = FendarenServices.UtilityService.GetCompanySetting("TranApprovalTier")
                    If Not CBool(FendarenServices.UtilityService.GetCompanySetting("TranApproval")) Then
                        nApprovalTierTotal = 0
                    End If
                    _row("AppStatus") = nCountAppTrnID.ToString & " | " & nApprovalTierTotal.ToString
                    ' This runs last; a met tier marks the row approved, otherwise the per-user
                    ' value set above stays. AppStatus reads
                    ' like "1 | 2" for one approval recorded out of two. With TranApproval off the
                    ' tier is 0, so every row counts as fully approved.
                    If nCountAppTrnID >= nApprovalTierTotal Then
                        _row("AppCountRequired") = False
                        _row("Approved") = True
                    Else
                        _row("AppCountRequired") = True
                    End If


                Next
            End If

            ' The grid is cleared before the new table is assigned, as RefresnTransaction also
            ' does, so the view rebinds to this table's columns.
            GridTran.DataSource = Nothing
            GridTran.DataSource = dtEQTPosition
            GridViewTran.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' This loader follows the LoadEQTTrn pattern, but it adds no Proceed column. Proceed therefore
    ''' comes from the bond position table, and unapproved rows keep that value.
    ''' </summary>
    Private Function LoadBNDTrn()
        Try
            Dim dtBNDPosition As New RS_WelneRio.dsProBndFo.FoBndPositionTrnDataTable
            ' The combo text is passed to the service, so indexes 0, 3 and 4 load different bond
            ' sets through this one loader.
            dtBNDPosition = FendarenServices.WelneRioService.GetFoBndPositionTrnTranApproval(CmbCAClass.Text, DtBizDate.DateTime.Date)

            If dtBNDPosition.Rows.Count > 0 Then
                dtBNDPosition.Columns.Add("DealID", GetType(String))
                dtBNDPosition.Columns.Add("AppStatus", GetType(String))
                dtBNDPosition.Columns.Add("AppRemark", GetType(String))
                dtBNDPosition.Columns.Add("AppCountRequired", GetType(Boolean))
                dtBNDPosition.Columns.Add("Approved", GetType(Boolean))
                dtBNDPosition.Columns.Add("CompanyID", GetType(String))
                dtBNDPosition.Columns.Add("StockName", GetType(String))
                For Each _row As Object In dtBNDPosition.Rows
                    ' The bond transaction ID becomes DealID, which BtnApprove_Click saves as
                    ' qEventTrxID.
                    _row("DealID") = _row("qBndTrnID")
                    _row("StockName") = FendarenServices.UtilityService.GetDesc("StockName", "aaDORDAVIOSecurityCalsavo", "qStockCode", _row("qStockCode").ToString, "")
                    _row("CompanyID") = FendarenServices.UtilityService.GetDesc("qCompanyID", "aaDORDAVIOFundCalsavo", "qFundCode", _row("qFundCode").ToString, "")
                    If FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID) > 0 Then    'Update value id transaction already approved by user before
                        _row("Approved") = True
                        Dim dtApp As New RS_CALSAVOCompliance.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
                        dtApp = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID)
                        If dtApp.Rows.Count > 0 Then
                            _row("AppRemark") = dtApp.Item(0).Remark
                            _row("Proceed") = dtApp.Item(0).NetProceed
                        End If
                    Else
                        _row("Approved") = False
                        _row("AppRemark") = ""
                    End If

                    Dim nCountAppTrnID As Double = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByID(_row("DealID"))
                    Dim nApprovalTierTotal As Double = FendarenServices.UtilityService.GetCompanySetting("TranApprovalTier")
                    If Not CBool(FendarenServices.UtilityService.GetCompanySetting("TranApproval")) Then
                        nApprovalTierTotal = 0
                    End If
                    _row("AppStatus") = nCountAppTrnID.ToString & " | " & nApprovalTierTotal.ToString
                    ' Example: with a tier of 2 and 2 recorded approvals, the row turns Approved
                    ' and the default filter hides it. With 1 approval it still needs approvals.
                    If nCountAppTrnID >= nApprovalTierTotal Then
                        _row("AppCountRequired") = False
                        _row("Approved") = True
                    Else
                        _row("AppCountRequired") = True
                    End If
                Next
            End If

            GridTran.DataSource = Nothing
            GridTran.DataSource = dtBNDPosition
            GridViewTran.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' Must run whenever the class changes. The MJ branch relabels mapped columns and hides
    ''' remarks, and the Else branch restores every caption and column after leaving MJ, the order
    ''' unit and price only where deals are approved by order (TranApprovalType ORDER).
    ''' </summary>
    Private Sub SetColumn()
        Try
            With Me
                Select Case .CmbCAClass.SelectedIndex
                    ' "GL Key" labels the AppStatus column, because LoadMJTrn copies GLKey into
                    ' it. StockCode shows Description and StockName shows GLCode, following the
                    ' same mapping.
                    Case 5  'MJ
                        GvColAppStatus.Caption = "GL Key"
                        GvColTrnCode.Visible = False
                        GvColStockCode.Caption = MYLanguage.Col_Description
                        GvColStockName.Caption = MYLanguage.Col_GLCode
                        GvColOrderQty.Visible = False
                        GvColOrderPrice.Visible = False
                        GvColProceed.Caption = MYLanguage.Col_Amount
                        GvColCPCode.Visible = False
                        GvColRemark.Visible = False
                        .BtnApprovedTran.Visible = False
                    Case Else
                        GvColAppStatus.Caption = MYLanguage.Col_ApprovalStatus
                        GvColTrnCode.Visible = True
                        GvColStockCode.Caption = MYLanguage.Col_StockCode
                        GvColStockName.Caption = MYLanguage.Col_StockName
                        ' The setting is read again on each call, so a changed TranApprovalType
                        ' takes effect the next time the class changes.
                        GvColOrderQty.Visible = FendarenServices.UtilityService.GetCompanySetting("TranApprovalType") = "ORDER"
                        GvColOrderPrice.Visible = GvColOrderQty.Visible
                        GvColProceed.Caption = MYLanguage.Col_NetProceed
                        GvColCPCode.Visible = True
                        GvColRemark.Visible = True
                        .BtnApprovedTran.Visible = True
                End Select
            End With

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Journals are loaded by accounting date only, not by class text. Their fields are copied into
    ''' the shared column names, so the grid and the MJ approval branch work unchanged. The grid is
    ''' rebound only when rows exist; RefresnTransaction has already cleared it, so no journals
    ''' leaves it empty.
    ''' </summary>
    Private Function LoadMJTrn()
        Try
            Dim dtMJ As New RS_Accounting.DsProGenBo.LorvoVexManualJournalTrnDataTable
            dtMJ = FendarenServices.AccountingService.GetLorvoVexManualJournalTrnByAccDate(DtBizDate.DateTime.Date)
            If dtMJ.Rows.Count > 0 Then
                dtMJ.Columns.Add("AppStatus", GetType(String))
                dtMJ.Columns.Add("DealID", GetType(String))
                dtMJ.Columns.Add("Approved", GetType(Boolean))
                dtMJ.Columns.Add("CompanyID", GetType(String))
                dtMJ.Columns.Add("StockName", GetType(String))
                dtMJ.Columns.Add("qStockCode", GetType(String))
                dtMJ.Columns.Add("Proceed", GetType(Double))
                dtMJ.Columns.Add("DealerKeyInBy", GetType(String))
                For Each _row As Object In dtMJ.Rows
                    ' JournalID becomes DealID, the key that ApproveByJournalID receives.
                    _row("DealID") = _row("JournalID")
                    _row("StockName") = _row("GLCode")
                    _row("qStockCode") = _row("Description")
                    _row("CompanyID") = FendarenServices.UtilityService.GetDesc("qCompanyID", "aaDORDAVIOFundCalsavo", "qFundCode", _row("qFundCode").ToString, "")
                    ' Only status "P" leaves a journal unapproved. Any other value marks it
                    ' Approved, and the default filter then hides it.
                    If _row("ApprovalStatus") = "P" Then
                        _row("Approved") = False
                    Else
                        _row("Approved") = True
                    End If
                    ' Amount goes into Proceed, so SumCheckedTotal counts journals too when they
                    ' are selected.
                    _row("Proceed") = _row("Amount")
                    _row("AppStatus") = _row("GLKey")
                    ' KeyInBy is copied into DealerKeyInBy, so the self-approval check compares
                    ' the journal's keyer with the approver.
                    _row("DealerKeyInBy") = _row("KeyInBy")
                Next
                GridTran.DataSource = Nothing
                GridTran.DataSource = dtMJ
                GridViewTran.BestFitColumns()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' This loader follows the LoadBNDTrn pattern for cash positions.
    ''' SumApprovedTransactionByCompany returns 0 for this class, so cash limits subtract only the
    ''' current selection.
    ''' </summary>
    Private Function LoadCshTrn()
        Try
            Dim dtCsh As New RS_SysaVel.DsProCshFo.FoCshPositionTrnDataTable
            dtCsh = FendarenServices.SysaVelService.GetFoCshPositionTrnTranApproval(CmbCAClass.Text, DtBizDate.DateTime.Date)
            If dtCsh.Rows.Count > 0 Then
                dtCsh.Columns.Add("DealID", GetType(String))
                dtCsh.Columns.Add("AppStatus", GetType(String))
                dtCsh.Columns.Add("AppRemark", GetType(String))
                dtCsh.Columns.Add("AppCountRequired", GetType(Boolean))
                dtCsh.Columns.Add("Approved", GetType(Boolean))
                dtCsh.Columns.Add("CompanyID", GetType(String))
                dtCsh.Columns.Add("StockName", GetType(String))
                For Each _row As Object In dtCsh.Rows
                    ' The cash transaction ID becomes DealID, the key for every approval lookup
                    ' below.
                    _row("DealID") = _row("qCshTrnID")
                    _row("CompanyID") = FendarenServices.UtilityService.GetDesc("qCompanyID", "aaDORDAVIOFundCalsavo", "qFundCode", _row("qFundCode").ToString, "")
                    _row("StockName") = FendarenServices.UtilityService.GetDesc("StockName", "aaDORDAVIOSecurityCalsavo", "qStockCode", _row("qStockCode").ToString, "")
                    If FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID) > 0 Then    'Update value id transaction already approved by user before
                        _row("Approved") = True
                        Dim dtApp As New RS_CALSAVOCompliance.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
                        dtApp = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(_row("DealID"), SecurityManager.CurrentUser.U_ID)
                        If dtApp.Rows.Count > 0 Then
                            _row("AppRemark") = dtApp.Item(0).Remark
                            _row("Proceed") = dtApp.Item(0).NetProceed
                        End If
                    Else
                        _row("Approved") = False
                        _row("AppRemark") = ""
                    End If

                    Dim nCountAppTrnID As Double = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnCountByID(_row("DealID"))
                    Dim nApprovalTierTotal As Double = FendarenServices.UtilityService.GetCompanySetting("TranApprovalTier")
                    If Not CBool(FendarenServices.UtilityService.GetCompanySetting("TranApproval")) Then
                        nApprovalTierTotal = 0
                    End If
                    _row("AppStatus") = nCountAppTrnID.ToString & " | " & nApprovalTierTotal.ToString
                    If nCountAppTrnID >= nApprovalTierTotal Then
                        _row("AppCountRequired") = False
                        _row("Approved") = True
                    Else
                        _row("AppCountRequired") = True
                    End If
                Next
            End If
            GridTran.DataSource = Nothing
            GridTran.DataSource = dtCsh
            GridViewTran.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' The grid is cleared, then a loader is chosen by combo index. Indexes 0, 3 and 4 all load
    ''' bonds. Index -1 or any index above 5 loads nothing and leaves the grid empty.
    ''' </summary>
    Private Sub RefresnTransaction()
        Try
            GridTran.DataSource = Nothing
            Select Case CmbCAClass.SelectedIndex
                Case 0, 3, 4  'BND
                    LoadBNDTrn()
                Case 1  'CSH
                    LoadCshTrn()
                Case 2  'EQT
                    LoadEQTTrn()
                Case 5  'MJ
                    LoadMJTrn()
            End Select
            ' The limits are recomputed after the new table is bound, so SumCheckedTotal reads the
            ' selection of the reloaded grid.
            If CBool(FendarenServices.UtilityService.GetCompanySetting("TranApprovalLimit")) Then
                RefreshLimit()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Only selected rows of the given company are summed, by absolute value, so negative and
    ''' positive proceeds both use up the limit. Example: SL rows of -200 and 300 give 500, and
    ''' selected rows of other companies are ignored.
    ''' </summary>
    Private Function SumCheckedTotal(ByVal v_sCompanyID As String) As Double
        Try
            Dim nTotal As Double = 0
            Dim selectedRows As Integer() = GridViewTran.GetSelectedRows()
            If selectedRows.Count > 0 Then
                For Each _nrows As Integer In selectedRows
                    If _nrows > -1 AndAlso GridViewTran.GetRowCellValue(_nrows, "CompanyID").ToString = v_sCompanyID Then
                        nTotal += Math.Abs(CDbl(GridViewTran.GetRowCellValue(_nrows, "Proceed")))
                    End If
                Next
            End If

            Return nTotal
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
    ''' <summary>
    ''' The user's own limit rows are shown first, Item(0) on the first label and Item(1) on the
    ''' second, and any row after the second is not shown. Without own rows, the received delegation
    ''' amounts are used directly, without Max. With neither, the label reads "N/A".
    ''' </summary>
    Private Sub RefreshLimit_Standard()
        Try
            Dim dtApprovalLimit As New dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            dtApprovalLimit = FendarenServices.CALSAVOComplianceService.Get_Limit_ApprovalLimitByUser_CAClass(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text)
            If dtApprovalLimit.Rows.Count > 0 Then
                ' RefreshLimit hid the second label beforehand, so it stays hidden when there is
                ' only one row.
                If dtApprovalLimit.Rows.Count > 1 Then
                    LblLimit2.Visible = True
                    LblLimit2Amt.Visible = True
                    LblLimit2.Text = MYLanguage.Str_TransactionApprovalLimit & " (" & dtApprovalLimit.Item(1).qCompanyID & ") :"
                    LblLimit2Amt.Text = FormatNumber(Math.Max(ApprovalLimitWithDelegationTo(dtApprovalLimit.Item(1).ApprovalLimit, dtApprovalLimit.Item(1).qCompanyID), SumDelegatedLimitFromUser(dtApprovalLimit.Item(1).qCompanyID)) - SumApprovedTransactionByCompany(dtApprovalLimit.Item(1).qCompanyID) - SumCheckedTotal(dtApprovalLimit.Item(1).qCompanyID), 2, TriState.True, TriState.False, TriState.UseDefault)
                End If
                LblLimit1.Visible = True
                LblLimit1Amt.Visible = True
                LblLimit1.Text = MYLanguage.Str_TransactionApprovalLimit & " (" & dtApprovalLimit.Item(0).qCompanyID & ") :"
                LblLimit1Amt.Text = FormatNumber(Math.Max(ApprovalLimitWithDelegationTo(dtApprovalLimit.Item(0).ApprovalLimit, dtApprovalLimit.Item(0).qCompanyID), SumDelegatedLimitFromUser(dtApprovalLimit.Item(0).qCompanyID)) - SumApprovedTransactionByCompany(dtApprovalLimit.Item(0).qCompanyID) - SumCheckedTotal(dtApprovalLimit.Item(0).qCompanyID), 2, TriState.True, TriState.False, TriState.UseDefault)
            Else
                Dim dtApprovalLimit_DelegatedTo As New DsProRskMo._Limit_DelegationHst_UserDataTable
                ' This fallback runs only when the user has no own limit row for the class.
                dtApprovalLimit_DelegatedTo = FendarenServices.CALSAVOComplianceService.Get_Limit_DelegationHstByRecUserCAClassDate(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text, DtBizDate.DateTime.Date)
                If dtApprovalLimit_DelegatedTo.Rows.Count > 0 Then
                    If dtApprovalLimit_DelegatedTo.Rows.Count > 1 Then
                        LblLimit2.Visible = True
                        LblLimit2Amt.Visible = True
                        LblLimit2.Text = MYLanguage.Str_TransactionApprovalLimit & " (" & dtApprovalLimit_DelegatedTo.Item(1).qCompanyID & ") :"
                        ' The delegated amount minus that company's approved total minus its
                        ' selected total.
                        LblLimit2Amt.Text = FormatNumber(CDbl(dtApprovalLimit_DelegatedTo.Item(1).DelegationAmt) - SumApprovedTransactionByCompany(dtApprovalLimit_DelegatedTo.Item(1).qCompanyID) - SumCheckedTotal(dtApprovalLimit_DelegatedTo.Item(1).qCompanyID), 2, TriState.True, TriState.False, TriState.UseDefault)
                    End If
                    LblLimit1.Visible = True
                    LblLimit1Amt.Visible = True
                    LblLimit1.Text = MYLanguage.Str_TransactionApprovalLimit & " (" & dtApprovalLimit_DelegatedTo.Item(0).qCompanyID & ") :"
                    LblLimit1Amt.Text = FormatNumber(CDbl(dtApprovalLimit_DelegatedTo.Item(0).DelegationAmt) - SumApprovedTransactionByCompany(dtApprovalLimit_DelegatedTo.Item(0).qCompanyID) - SumCheckedTotal(dtApprovalLimit_DelegatedTo.Item(0).qCompanyID), 2, TriState.True, TriState.False, TriState.UseDefault)
                Else
                    LblLimit1.Visible = True
                    LblLimit1Amt.Visible = True
                    LblLimit1.Text = MYLanguage.Str_TransactionApprovalLimit & " : "
                    ' BtnApprove_Click tests for this exact text to refuse approval when limits
                    ' are enforced.
                    LblLimit1Amt.Text = "N/A"
                    LblLimit2.Visible = False
                    LblLimit2Amt.Visible = False
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' v_sCAClass receives a company ID from every caller, and the class is taken from
    ''' CmbCAClass.Text. When the service reports True for this user, class, company and date, the
    ''' own limit counts as 0, so RefreshLimit's Max leaves only the delegation received.
    ''' </summary>
    Private Function ApprovalLimitWithDelegationTo(ByVal v_dApprovalLimit As Double, ByVal v_sCAClass As String) As Double
        Try
            If FendarenServices.CALSAVOComplianceService.Get_Limit_DelegationHstByFromUserCAClassCompanyDate(SecurityManager.CurrentUser.U_ID, CmbCAClass.Text, v_sCAClass, DtBizDate.DateTime.Date) Then
                Return 0
            Else
                Return v_dApprovalLimit
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function
#End Region
End Class
