' A dialog that lists unit trust front-office orders or transactions for one trade date and fund
' filter, in a mode chosen by the constructor argument ("O", "A" or "C"). The constructor applies
' captions, hooks the fund lookup events, sets the default filter and then shapes columns and
' buttons by mode; HandleGridCol also sets sUploaded, the status filter that btnList_Click passes
' to the service. Double-click or Edit stores the focused order ID and closes the form, and the
' caller reads it afterwards through GetUTFFoOrderID. In cancel mode, the transaction IDs of the
' selected rows are joined with "|" and sent for cancellation, and selection is kept consistent
' across rows that share an order ID.
Imports PelnoVik
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports ObreRo.MainMdl
Imports ObreRo.ModClientUtility
Imports ObreRo.MdlGlobalVariable
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormUTFFoTrnListing
    Dim sListingType As String
    ''' <summary>
    ''' Initialised with the field, so the business date is fetched as the form is constructed,
    ''' before the constructor body runs.
    ''' </summary>
    Dim dtBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(0, 0)
    Dim sUploaded As String
    Dim sOrderID As String
    ''' <summary>
    ''' Re-entrancy guard for gvUTFFO_SelectionChanged: SelectRow and UnselectRow inside that
    ''' handler raise SelectionChanged again, and this flag stops those nested calls from repeating
    ''' the work.
    ''' </summary>
    Dim bSelect As Boolean = True

    Public Sub New(ByVal v_sListingType As String)

        ' Must be set before HandleGridCol runs, because that method reads it; ApplyUIText must
        ' follow InitializeComponent because the controls exist only after it.
        sListingType = v_sListingType
        InitializeComponent()
        ApplyUIText()

        AddHandler cmbFundCode.ButtonPressed, AddressOf cmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        Initialise()
        HandleGridCol()
    End Sub
    Private Sub Initialise()
        dtpTradeDate.EditValue = dtBizDate
        ' "%%" is the same key that LoadCMB inserts as the "All Funds" row, so the default filter
        ' matches that lookup entry.
        cmbFundCode.SetMyValue("%%")
        gcUTFFO.DataSource = Nothing
        gvUTFFO.BestFitColumns()
    End Sub
    Private Sub ApplyUIText()
        With MainMdl.MYLanguage
            gccFundCode.Caption = .Col_FundCode
            gccStockCode.Caption = .Col_StockCode
            gccTrnCode.Caption = .Col_TranCode
            gccTradeDate.Caption = .Col_TradeDate
            gccValueDate.Caption = .Col_ValueDate
            gccOrderUnit.Caption = .Col_OrderUnit
            gccOrderProceed.Caption = .Col_OrderAmount
            gccTranPrice.Caption = .Col_TranPrice
            gccTranUnit.Caption = "Tran Unit"
            gccTranProceed.Caption = .Col_Proceed
            gccUploaded.Caption = .Col_Uploaded
            gccRemarks.Caption = .Col_Remarks
            gccUTFTrnID.Caption = .Col_TransactionID
            gccUTFOrderID.Caption = .Col_OrderID
            gccTrnType.Caption = "Tran Type"
            gccStatus.Caption = "Status"
            gccCPCode.Caption = .Col_CounterPartyCode
            lblTradeDate.Text = .Lbl_TradeDate
            lblFundCode.Text = .Lbl_FundCode
            btnList.Text = .Btn_ListOnly
            btnCancel.Text = .Btn_Cancel
            btnEdit.Text = .Btn_Edit
            Me.Text = "Unit Trust Transaction Listing"
            btnList.SuperTip = GetSuperTips(.Stt_List, .Stc_List)
            btnCancel.SuperTip = GetSuperTips("Cancel Trade", "Click to Cancel Trade")
            btnEdit.SuperTip = GetSuperTips(.Stt_Edit, .Stc_Edit)

            dtpTradeDate.SuperTip = GetSuperTips(.Stt_TradeDate, .Stc_TradeDate)
            cmbFundCode.SuperTip = GetSuperTips(.Stt_FundCode, .Stc_FundCode)
        End With
    End Sub
    Private Sub HandleGridCol()
        ' Any other listing type leaves sUploaded as Nothing and keeps every column and button as
        ' designed.
        Select Case sListingType
            Case "O"
                gccTranUnit.VisibleIndex = -1
                gccTranProceed.VisibleIndex = -1
                sUploaded = "O"
                grpUTFList.Text = "Unit Trust Order List"
                btnCancel.Visible = False
                gvUTFFO.OptionsSelection.MultiSelect = False
            Case "A"
                ' Pipe-separated status codes; each maps to a label in GetStatusDesc, e.g.
                ' "O|F|C|T|X" covers Ordered, Filled, Cancelled, Processed and Error.
                sUploaded = "O|F|C|T|X"
                grpUTFList.Text = "Unit Trust Transaction List"
                btnCancel.Visible = False
                gvUTFFO.OptionsSelection.MultiSelect = False
            Case "C"
                sUploaded = "O|F|X"
                grpUTFList.Text = "Unit Trust Transaction List"
                ' In cancel mode Edit is hidden, and unlike the other modes MultiSelect is not
                ' switched off, so several rows can be chosen for cancellation.
                btnEdit.Visible = False
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Yields Nothing if the form closed without a row being chosen by double-click or Edit.
    ''' </summary>
    Public Sub GetUTFFoOrderID(ByRef r_sOrderID As String)
        r_sOrderID = sOrderID
    End Sub
    Private Function GetStatusDesc(v_sUploaded As String) As String
        ' Trim lets padded codes match, e.g. "F " gives "Filled"; unknown codes give an empty
        ' string.
        Select Case Trim(v_sUploaded)
            Case "O"
                GetStatusDesc = "Ordered"
            Case "F"
                GetStatusDesc = "Filled"
            Case "C"
                GetStatusDesc = "Cancelled"
            Case "T"
                GetStatusDesc = "Processed"
            Case "X"
                GetStatusDesc = "Error"
            Case Else
                GetStatusDesc = ""
        End Select
    End Function
    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            gcUTFFO.DataSource = Nothing
            Dim Res As New RS_DrabeTix.DsProUTFFo.FoUTFPositionTrnDataTable
            ' The fund value may be "%%" for all funds; sUploaded restricts the rows to the
            ' statuses allowed by the current mode.
            Res = FendarenServices.DrabeTixService.GetFOUTFTrnByFundNDateNStatus(cmbFundCode.EditValue, CDate(dtpTradeDate.EditValue), sUploaded)

            ' TrnType and Status are display-only columns computed here, added only when the
            ' returned table lacks them.
            If Not Res.Columns.Contains("TrnType") Then
                Res.Columns.Add("TrnType", GetType(String))
            End If
            If Not Res.Columns.Contains("Status") Then
                Res.Columns.Add("Status", GetType(String))
            End If
            For intI = 0 To Res.Rows.Count - 1
                ' e.g. " US" trims to "US" and shows as SELL; codes other than UP or US leave
                ' TrnType blank.
                Select Case Trim(Res(intI)("qTrnCode"))
                    Case "UP"
                        Res(intI)("TrnType") = "BUY"
                    Case "US"
                        Res(intI)("TrnType") = "SELL"
                    Case Else
                        Res(intI)("TrnType") = ""
                End Select
                Res(intI)("Status") = GetStatusDesc(Res(intI)("Uploaded"))
            Next
            gcUTFFO.DataSource = Res
            gvUTFFO.ExpandAllGroups()
            gvUTFFO.BestFitColumns()

        Catch ex As Exception
            ' The policy decides whether the exception propagates; Throw with no argument keeps
            ' the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches on the upper-cased control name; only CMBFUNDCODE is handled, so any other
    ''' control leaves the lookup unchanged.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Dim sCMB As String = UCase(v_ObjCmb.Name)
        Dim dt As RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Select Case sCMB
            Case "CMBFUNDCODE"
                ' Single quotes are doubled before being embedded in the SQL text, e.g. O'Hara
                ' becomes O''Hara; the list is limited to the company's funds that the current
                ' user may see and that are not inactive.
                dt = FendarenServices.UtilityService.GetLookUpData("qFundCode|FundName", _
                                String.Format("dbo.fn_GetFundListByCompany('{0}')", Replace(MdlGlobalVariable.g_CurrentCompanyID, "'", "''")), v_sKey, _
                                " qFundCode IN (SELECT qFundCode " & _
                                " FROM dbo.fn_GetFundListByUser('" & _
                                Replace(SecurityManager.CurrentUser.U_ID, "'", "''") & "') AS Fund) AND Inactive = 0", Nothing, Nothing)
                ' The "All Funds" row is inserted at the top only for an unfiltered load (button
                ' press), not for a search on typed text.
                If v_sKey = Nothing Then
                    Dim dr As RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpRow
                    dr = dt.NewGeneralLookUpRow
                    dr!qFundCode = "%%"
                    dr!FundName = "All Funds"
                    dt.Rows.InsertAt(dr, 0)
                End If
                ' Shows fund code and name with widths of 100 and 250.
                SetCMB(v_ObjCmb, dt, "qFundCode|FundName", _
                       MainMdl.MYLanguage.Str_FundCode & "|" & _
                       MainMdl.MYLanguage.Str_FundName, _
                       "100|250", 0, 0)
        End Select

    End Sub
    Private Sub cmbControl_ButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Try
            ' The lookup is reloaded on every button press, so the list reflects current data each
            ' time it opens.
            LoadCMB(sender)
            sender.ShowPopup()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Typed text reloads the lookup filtered by that text; empty text does nothing.
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub gcUTFFO_DoubleClick(sender As Object, e As EventArgs) Handles gcUTFFO.DoubleClick
        Try
            ' In cancel mode double-click is ignored, since rows there are chosen for cancellation
            ' rather than returned to the caller.
            If sListingType <> "C" Then
                sOrderID = gvUTFFO.GetFocusedRowCellValue(gccUTFOrderID)
                If sOrderID IsNot Nothing Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            sOrderID = gvUTFFO.GetFocusedRowCellValue(gccUTFOrderID)
            If sOrderID IsNot Nothing Then
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Dim intI As Integer, intSelected() As Integer, strTrnID As String = ""
            Dim bSuccess As Boolean
            ' Returns row handles; group rows can be among them and are skipped below, so only
            ' data rows contribute IDs.
            intSelected = gvUTFFO.GetSelectedRows()
            If intSelected.Count > 0 Then
                For intI = 0 To intSelected.Count - 1
                    If Not gvUTFFO.IsGroupRow(intSelected(intI)) Then
                        ' The first ID starts the string and later ones are appended with a
                        ' separator, e.g. rows with IDs 101 and 102 give "101|102".
                        If strTrnID = "" Then
                            strTrnID = gvUTFFO.GetRowCellValue(intSelected(intI), gccUTFTrnID)
                        Else
                            strTrnID = strTrnID + "|" + gvUTFFO.GetRowCellValue(intSelected(intI), gccUTFTrnID)
                        End If
                    End If
                Next
                bSuccess = FendarenServices.DrabeTixService.CancelFOUTFTrn(strTrnID)
                If bSuccess Then
                    MessageBox.Show("Trade Cancelled", "Cancel Trade", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' On success the grid is cleared, so the user must press List again to see the
                    ' updated statuses; a False result shows nothing.
                    Initialise()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    Private Sub gvUTFFO_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvUTFFO.SelectionChanged
        ' Records whether this call took the guard, so only the outermost call restores bSelect
        ' and nested calls leave it alone.
        Dim bOwnGuard As Boolean = False
        Try
            Dim intI As Integer
            Dim sUTFOrderID As String
            sUTFOrderID = gvUTFFO.GetFocusedRowCellValue(gccUTFOrderID)
            If sUTFOrderID IsNot Nothing And bSelect = True Then
                bSelect = False
                bOwnGuard = True
                ' Mirrors the focused row's selection state onto every row with the same order ID;
                ' e.g. if rows 0 and 2 both belong to order 5, selecting row 0 also selects row 2.
                If gvUTFFO.IsRowSelected(gvUTFFO.FocusedRowHandle) Then
                    For intI = 0 To gvUTFFO.RowCount - 1
                        If gvUTFFO.GetRowCellValue(intI, gccUTFOrderID) = sUTFOrderID Then
                            gvUTFFO.SelectRow(intI)
                        End If
                    Next
                Else
                    For intI = 0 To gvUTFFO.RowCount - 1
                        If gvUTFFO.GetRowCellValue(intI, gccUTFOrderID) = sUTFOrderID Then
                            gvUTFFO.UnselectRow(intI)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        Finally
            ' Runs even after an exception, so the guard is never left stuck at False, which would
            ' stop later selection syncing.
            If bOwnGuard Then
                bSelect = True
            End If
        End Try

    End Sub
End Class
