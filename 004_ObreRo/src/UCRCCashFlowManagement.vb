' A user control that loads the cash flow transactions for the back-office business date into a
' grid, filtered by fund code and stock currency. The user ticks rows, edits their settlement leg
' flag and saves the ticked rows one at a time through the cash service. LoadCshFlow is the shared
' refresh path: init, the load button, leaving the currency box and a successful save all call it.
' Each call replaces the bound table and adds an unbound Selection column. Regeneration runs a
' server process for the chosen cycle behind a wait form. Most handlers send exceptions to the
' "PresentationPolicy" exception policy and rethrow only when the policy says so.
Imports PelnoVik.FendarenServices
Imports FendarenControls.FendarenControlsClass
Imports PelnoVik
Imports FendarenCommonLib.ModClientUtility
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ObreRo.ModClientUtility

Public Class UCRCCashFlowManagement
    ''' <summary>
    ''' Read once when the control is built. Every later load uses this date, so it does not follow
    ''' a business date that changes while the control stays open.
    ''' </summary>
    Private dtBoBizDate As DateTime = UtilityService.GetBoBizDate(0, 0) 'Get BO BizDate
    Dim sGlobalCurrency As String = UtilityService.GetCompanySetting("GlobalCurrency")

    ''' <summary>
    ''' Only a placeholder, because LoadCshFlow replaces it with a fresh table on each load.
    ''' </summary>
    Dim DTCashFlowTrn As New RS_CashService.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable


    ''' <summary>
    ''' These stay empty until ApplyUIText fills them from the language resources in the
    ''' constructor.
    ''' </summary>
    Public strMsgCashDealEntryLoading As String = "", strMsgCashDealEntryLoadingReady As String = ""
    Public strLoading As String = "", strConfirmsave As String = ""
    Public strConfirmation As String = "", strSaving As String = "", strMsgSave As String = ""
    Public strSaved As String = ""
    Public strMsgRegenerateCashFlow As String = "", strMsgSettlementLegError As String = ""
    Public strDone As String = "", strMsgNoRecordFound As String = "", strNoRecordSelected As String = ""

    Public Sub New()
        Try
            ' This call is required by the designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            ApplyUIText()

            ' Both lookups share the same two handlers, and LoadCMB tells them apart by control
            ' name.
            AddHandler cmbCurrency.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbCurrency.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

            AddHandler cmbFundCode.ButtonPressed, AddressOf cmbControl_ButtonPressed
            AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#Region "Quick CMB Load"
    ''' <summary>
    ''' Picks the lookup list by the upper-cased control name, so a control with any other name
    ''' loads nothing. v_sKey carries typed text into QuickCMBLoad.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = Nothing)

        Select Case UCase(v_ObjCmb.Name)

            Case "CMBFUNDCODE" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            Case "CMBCURRENCY" : QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)

        End Select
    End Sub

    Private Sub cmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Every button kind except Ellipsis reloads the list and opens the popup. Ellipsis
            ' does nothing.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                'Maintenance
            Else
                LoadCMB(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Typed text is used as the key only when there is some. The sender is late bound, so
            ' Text and ShowPopup are resolved at run time.
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

#Region "init"
    Public Sub init()
        Try
            ' The fund list is loaded eagerly here, and the fund box is then set to "%%", the same
            ' value LoadCshFlow uses for an empty fund code.
            QuickCMBLoad("FUNDSDF", cmbFundCode, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 1)
            cmbFundCode.Text = "%%"
            ' LoadCshFlow returns False only when the policy swallowed its exception. Throwing
            ' again sends the failure through the policy a second time, for this caller.
            If Not LoadCshFlow() Then Throw (New Exception)

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

    Private Sub ApplyUIText()
        lblFund.Text = MYLanguage.Lbl_FundCode
        lblCurrency.Text = MYLanguage.Lbl_Currency
        lblLegend.Text = MYLanguage.Lbl_Legend
        lblLegendDesc1.Text = MYLanguage.Lbl_LegendDesc1
        lblLegendDesc2.Text = MYLanguage.Lbl_LegendDesc2
        lblLegendDesc3.Text = MYLanguage.Lbl_LegendDesc3
        lblCycle.Text = MYLanguage.Lbl_Cycle

        gcqFundCode.Caption = MYLanguage.Col_FundCode
        gcSettlementLegFlag.Caption = MYLanguage.Col_SettlementLegFlag
        gcAmountSC.Caption = MYLanguage.Col_AmountSC
        gcType.Caption = MYLanguage.Col_Type
        gcqTrnCode.Caption = MYLanguage.Col_TransactionCode
        gcTransactionID.Caption = MYLanguage.Col_TransactionID
        gcqCshID.Caption = MYLanguage.Col_CashFlowID
        gcStockCurrency.Caption = MYLanguage.Col_StockCurrency

        btnExport.Text = MYLanguage.Btn_Export
        btnSave.Text = MYLanguage.Btn_SaveCashFlow
        btnLoadAll.Text = MYLanguage.Btn_SearchLoad
        btnGenerateCashFlow.Text = MYLanguage.Btn_RegenerateCashFlow

        GcFilterCriteria.Text = MYLanguage.Hdr_FilterCriteria

        strMsgCashDealEntryLoading = MYLanguage.Str_MsgCashDealEntryLoading
        strMsgCashDealEntryLoadingReady = MYLanguage.Str_Ready
        strLoading = MYLanguage.Str_Loading
        strConfirmsave = MYLanguage.Str_ConfirmSave
        strConfirmation = MYLanguage.Str_Confirmation
        strSaving = MYLanguage.Str_Saving
        strMsgSave = MYLanguage.Str_RecordSaved
        strMsgNoRecordFound = MYLanguage.Str_NoRecordFoundMsg
        strSaved = MYLanguage.Str_Saved
        strMsgRegenerateCashFlow = MYLanguage.Str_MsgRegenerateCashFlow
        strMsgSettlementLegError = MYLanguage.Str_MsgSettlementLegError
        strDone = MYLanguage.Str_Done
        strNoRecordSelected = MYLanguage.Str_NoRecordSelected

        btnLoadAll.SuperTip = GetSuperTips(MYLanguage.Stt_LoadCashFlow, MYLanguage.Stc_LoadCashFlow)
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_SaveCashFlow, MYLanguage.Stc_SaveCashFlow)
        btnGenerateCashFlow.SuperTip = GetSuperTips(MYLanguage.Stt_RegenerateCashFlow, MYLanguage.Stc_RegenerateCashFlow)

        cmbFundCode.SuperTip = GetSuperTips(MYLanguage.Stt_FundCode, MYLanguage.Stc_FundCode)
        cmbCurrency.SuperTip = GetSuperTips(MYLanguage.Stt_Currency, MYLanguage.Stc_Currency)
        btnExport.SuperTip = GetSuperTips(MYLanguage.Stt_Export, MYLanguage.Stc_Export)
        cmbCycle.SuperTip = GetSuperTips(MYLanguage.Stt_Cycle, MYLanguage.Stc_Cycle)

    End Sub

    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        Try

            ' Same pattern as init: a swallowed load failure is turned into a new exception, so
            ' the Done message is skipped.
            If Not LoadCshFlow() Then Throw (New Exception)
            MessageBox.Show(strDone, strDone, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Function LoadCshFlow() As Boolean
        Try
            LoadCshFlow = False
            Dim sFundCode As String = cmbFundCode.Text
            ' An empty fund box is treated like "%%". The currency text, however, is passed on as
            ' is, even when it is empty.
            If sFundCode = "" Then
                sFundCode = "%%"
            End If

            DTCashFlowTrn = CashService.GetCashFlowTrnByBizDateNStockCurr(cmbCurrency.Text, dtBoBizDate, 0, sFundCode, g_CurrentCompanyID)
            ' The Selection column lives only in the client table and is never sent to the
            ' service. The save handler reads it to decide which rows to update.
            DTCashFlowTrn.Columns.Add(New System.Data.DataColumn("Selection", GetType(Boolean)))

            ' Set every tick to False so the save loop compares Booleans rather than empty cells.
            For i As Integer = 0 To DTCashFlowTrn.Rows.Count - 1
                DTCashFlowTrn(i).Item("Selection") = False

            Next

            ' Rebinding drops any unsaved ticks and flag edits.
            grdTrn.DataSource = DTCashFlowTrn
            grdCashFlowTrn.BestFitColumns()

            LoadCshFlow = True

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim ValiditySelected As Boolean = False
            Dim viewSave As Views.Grid.GridView = grdCashFlowTrn
            ' Asks before touching any row. Answering No leaves the grid unchanged.
            If MessageBox.Show(strConfirmsave, strConfirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

            ' Walks the view's rows by row handle, so only rows the view currently shows are
            ' considered.
            For rowselect As Integer = 0 To grdCashFlowTrn.RowCount - 1
                If viewSave.GetRowCellValue(rowselect, "Selection") = True Then
                    ValiditySelected = True
                    ' Each ticked row is updated on its own, using its cash flow ID and edited
                    ' flag. On the first failure the loop stops with the not-found message, rows
                    ' already updated stay updated, and the grid is not reloaded.
                    If Not CashService.UpdateCashFlowTrn(viewSave.GetRowCellValue(rowselect, "qCshID"),
                                               viewSave.GetRowCellValue(rowselect, "SettlementLegFlag")) Then
                        MessageBox.Show(strMsgNoRecordFound, strMsgNoRecordFound, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If
            Next

            ' With nothing ticked there is no update and no reload, so any flag edits stay on
            ' screen unsaved.
            If ValiditySelected = False Then
                MessageBox.Show(strNoRecordSelected, strNoRecordSelected, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                MessageBox.Show(strMsgSave, strSaved, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                viewSave = Nothing
            End If

            ' Reloading after a successful save clears all ticks and shows the stored flag values.
            If Not LoadCshFlow() Then Throw (New Exception)

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub btnGenerateCashFlow_Click(sender As Object, e As EventArgs) Handles btnGenerateCashFlow.Click
        Try
            ' The regeneration validation provider must pass before the user is even asked to
            ' confirm.
            If dvpRegenCashFlow.Validate Then
                If XtraMessageBox.Show(strMsgRegenerateCashFlow, strConfirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                ' Closes any wait form that is already open, without error if none is, so ShowForm
                ' does not fail on an existing one.
                SplashScreenManager.CloseForm(False)
                SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True)
                SplashScreenManager.Default.SetWaitFormCaption("Regenerating Cash Flow")
                SplashScreenManager.Default.SetWaitFormDescription("Please wait...")
                ' The cycle is passed as the combo's SelectedIndex, which is -1 when nothing is
                ' selected.
                ProcessingService.SodGenTranCsh(cmbCycle.SelectedIndex, "")
                SplashScreenManager.CloseForm(False)
                XtraMessageBox.Show("Cash Flow Regenerated", MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' init reloads the fund list, resets the fund to "%%" and reloads the grid. The
                ' next line then unbinds the grid, so the user sees an empty grid after
                ' regeneration.
                init()
                grdTrn.DataSource = Nothing
            End If
        Catch ex As Exception
            ' Closes the wait form on failure so it does not stay on screen over the error.
            SplashScreenManager.CloseForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub grdCashFlowTrn_InvalidRowException(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles grdCashFlowTrn.InvalidRowException
        ' Suppresses the grid's default prompt when a row fails validation. ValidatingEditor
        ' supplies the error text instead.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    ''' <summary>
    ''' Earlier column errors are cleared on every edit. Only SettlementLegFlag is checked, and it
    ''' accepts -1, 0 or 1, so typing 2 marks the edit invalid. Text that CInt cannot convert throws
    ''' and goes to the exception policy instead of being marked invalid.
    ''' </summary>
    Private Sub grdCashFlowTrn_ValidatingEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdCashFlowTrn.ValidatingEditor
        Dim view As Views.Grid.GridView = CType(sender, Views.Grid.GridView)
        Try
            view.ClearColumnErrors()
            Dim strData As Integer
            If view.FocusedColumn.FieldName = "SettlementLegFlag" Then
                strData = CInt(e.Value)
                If strData <> 0 And strData <> -1 And strData <> 1 Then
                    e.Valid = False
                    e.ErrorText = strMsgSettlementLegError
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    ''' <summary>
    ''' Loading the control runs init, so the grid is filled as soon as the control appears.
    ''' </summary>
    Private Sub UCRCCashFlowManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            init()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Exports the grid view to an Excel file, so the output follows the view's current filtering
    ''' and column layout. Unlike the other handlers, this one has no exception handling.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        SaveFile.OverwritePrompt = True
        SaveFile.AddExtension = True
        If SaveFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        grdCashFlowTrn.ExportToXls(SaveFile.FileName)
    End Sub

    ''' <summary>
    ''' Every time focus leaves the currency box, the grid reloads and a Done message appears, even
    ''' if the currency did not change.
    ''' </summary>
    Private Sub cmbCurrency_Validated(sender As Object, e As EventArgs) Handles cmbCurrency.Validated
        Try
            If Not LoadCshFlow() Then Throw (New Exception)
            MessageBox.Show(strDone, strDone, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
