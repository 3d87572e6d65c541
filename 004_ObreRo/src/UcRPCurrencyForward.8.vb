' Saves, loads and imports currency forward order rows for a user control whose grid, GridView1,
' holds one row per order. Import reads an Excel file into the grid through RunProcess and then
' shuts Excel down. SaveExcelToFO checks every grid row with CheckEOD, then writes each row as its
' own FoCurOrderTrn table through RadarDerivativeService. LoadDeal fetches an existing group by
' group ID and fills the header controls and grid for editing. The flags bLoad, bOpen, bWSFlag,
' bExcel and bCalculate are set or read here and shared with the rest of the class, and Init runs
' after saves, clears and refused loads.
Imports System.IO
Imports System.Data
Imports PelnoVik
Imports System.Data.SqlClient
Imports FendarenCommonLib
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports System.Transactions
Imports DevExpress.XtraEditors.Repository
Imports PelnoVik.FendarenServices
Imports PelnoVik.RS_RadarDerivative.DsProDevFo
Imports FendarenControls
Imports System.Runtime.InteropServices.Marshal
Imports NordeTor
Imports System.Diagnostics
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Writes the grid rows to the order table in two passes. First every row is checked with
    ''' CheckEOD, and any message stops the whole save before anything is written. Then each row
    ''' with a fund code becomes a one-row FoCurOrderTrn table that is sent to UpdateFoCurOrdTrn on
    ''' its own, so if a later row throws, the rows before it have already been sent. Init runs
    ''' after a save or an empty grid, but not after a failed check, so the grid and the error list
    ''' stay on screen.
    ''' </summary>
    Private Sub SaveExcelToFO()
        Try

            Dim myDR As FoCurOrderTrnRow

            myDR = PlacementDT.NewFoCurOrderTrnRow
            Dim dtRefCode As New DataTable
            Dim strSecCode As String
            Dim strCP As String

            Dim m_decPrice As Decimal
            Dim m_decPriceWS As Decimal
            Dim decSettledAmt As Double
            Dim decSettledAmtWS As Double

            Dim VerifyMsg As String = ""

            Dim NewGrpID As String

            Dim strBuyCurr As String
            Dim iHedge As Integer

            Dim bFound As Boolean = False

            If GridView1.RowCount > 0 Then

                'check EODkey in status before validate and checking
                For i As Integer = 0 To GridView1.RowCount - 1
                    With GridView1

                        ' CheckEOD takes a 1-based row number (i + 1) for its messages. A
                        ' non-empty return marks a failure, and VerifyMsg carries the text added
                        ' to the error list. All rows are checked before stopping, so every
                        ' failing row is listed at once.
                        If CheckEOD(i + 1, .GetRowCellValue(i, "qFundCode"), .GetRowCellValue(i, "qStockCode"), VerifyMsg) <> "" Then
                            ListBoxExcelUpload.Items.Add(VerifyMsg)
                            bFound = True
                        End If
                    End With
                Next

                If bFound = True Then
                    grpUploadErrorList.Visible = True


                    MessageBox.Show(MYLanguage.Str_PlsChkErr, MYLanguage.Str_Error)

                    Exit Sub
                End If

                'save data
                For i As Integer = 0 To GridView1.RowCount - 1
                    With GridView1

                        NewGrpID = .GetRowCellValue(i, "qGroupID")

                        ' A blank group number draws a new "FWG" number for that row only. The
                        ' imported table has no qGroupID, so each imported row gets its own group.
                        If NewGrpID = "" Then
                            NewGrpID = FendarenServices.UtilityService.GetFendarenRunNo("FWG")
                        End If

                        ' Rows with a blank fund code are skipped without any message.
                        If Trim(.GetRowCellValue(i, "qFundCode")) <> "" Then

                            'init datatable & generate placementno
                            PlacementDT = New FoCurOrderTrnDataTable
                            ' PlacementDT is replaced for each row, so each UpdateFoCurOrdTrn call
                            ' below carries only this row.
                            myDR = PlacementDT.NewFoCurOrderTrnRow

                            myDR.qCurTrnID = FendarenServices.UtilityService.GetFendarenRunNo("FWD")
                            ' The order key-in fields get fixed values, while the dealer and
                            ' key-in fields further down take the current system time and user.
                            myDR.OrderKeyInDate = ClassCommonLib.ConvertStrToDate("1-jan-3000")
                            myDR.OrderKeyInBy = ""

                            strSecCode = .GetRowCellValue(i, "qStockCode")

                            If strSecCode <> "" Then
                                strCP = .GetRowCellValue(i, "CurrencyPair")
                                ' iHedge records which side of the pair is hedged. For a pair
                                ' AAA/BBB where GetParam with index 1 returns AAA, hedge currency
                                ' AAA gives 1 and BBB gives -1. It is passed to
                                ' CheckExcelSecCodeExist together with the row's currencies and
                                ' qCPCode.
                                strBuyCurr = ClassCommonLib.GetParam(strCP, "/", 1).ToString()

                                If .GetRowCellValue(i, "HedgeCurrency") = strBuyCurr Then
                                    iHedge = 1
                                Else
                                    iHedge = -1
                                End If
                                CheckExcelSecCodeExist(strSecCode, .GetRowCellValue(i, "HedgeCurrency"), .GetRowCellValue(i, "SettledCurrency"), strCP, .GetRowCellValue(i, "qCPCode"), iHedge)
                            End If

                            ' "WO" rows are handled as opening trades: no closing link, the face
                            ' value as entered, and buy amounts and exchange rates set to zero.
                            ' Any other code takes the close branch.
                            If .GetRowCellValue(i, "qTrnCode") = "WO" Then
                                myDR.qCurTrnCloseID = ""
                                myDR.DEV_FaceValue = .GetRowCellValue(i, "DEV_FaceValue")

                                m_decPriceWS = .GetRowCellValue(i, "fRefPrice")
                                m_decPrice = m_decPriceWS

                                myDR.BuyWSAmt = 0
                                myDR.BuyRetailAmt = 0
                                myDR.ExchgRateWS = 0
                                myDR.ExchgRateRetail = 0
                            Else
                                ' A close keeps the grid's qMasterID in qCurTrnCloseID and stores
                                ' the face value with its sign flipped. LoadDeal flips it back, so
                                ' a grid value of 1,000,000 is saved as -1,000,000 and shows again
                                ' as 1,000,000. SettledAmt fills both buy amounts, and
                                ' ForwardPrice fills both rates.
                                myDR.qCurTrnCloseID = .GetRowCellValue(i, "qMasterID")
                                myDR.DEV_FaceValue = (.GetRowCellValue(i, "DEV_FaceValue")) * (-1)

                                decSettledAmtWS = .GetRowCellValue(i, "SettledAmt")
                                decSettledAmt = decSettledAmtWS

                                m_decPriceWS = .GetRowCellValue(i, "fRefPrice")
                                m_decPrice = m_decPriceWS

                                myDR.BuyWSAmt = decSettledAmt
                                myDR.BuyRetailAmt = decSettledAmtWS
                                myDR.ExchgRateWS = .GetRowCellValue(i, "ForwardPrice")
                                myDR.ExchgRateRetail = .GetRowCellValue(i, "ForwardPrice")
                            End If

                            myDR.qGroupID = NewGrpID
                            myDR.qInstructionID = ""
                            myDR.qTrnCode = .GetRowCellValue(i, "qTrnCode")
                            myDR.qFundCode = .GetRowCellValue(i, "qFundCode")
                            myDR.qProductType = "FWD"
                            myDR.TradeDate = .GetRowCellValue(i, "TradeDate")
                            myDR.SettleDate = .GetRowCellValue(i, "SettleDate")
                            myDR.DEV_MaturityDate = .GetRowCellValue(i, "MaturityDate")
                            myDR.FixingDate = .GetRowCellValue(i, "FixingDate")
                            myDR.CurrencyPair = .GetRowCellValue(i, "CurrencyPair")
                            myDR.DEV_HedgeCurr = .GetRowCellValue(i, "HedgeCurrency")
                            myDR.SettledCurr = .GetRowCellValue(i, "SettledCurrency")

                            myDR.OrderBuyRetailAmt = 0
                            myDR.DEV_ForwardPointBank = 0
                            myDR.DEV_ForwardPointClient = 0
                            ' Both reference prices come from the same fRefPrice cell, since
                            ' m_decPrice is set equal to m_decPriceWS in both branches.
                            myDR.RefPriceWS = CType(m_decPrice, Decimal)
                            myDR.RefPriceRetail = CType(m_decPriceWS, Decimal)
                            myDR.CloseRefPrice = .GetRowCellValue(i, "CloseRefPrice")
                            myDR.WSProfit = 0
                            myDR.LastDonePrice = 0
                            myDR.qCPCode = .GetRowCellValue(i, "qCPCode")
                            myDR.qStockCode = strSecCode
                            ' Uploaded "F" is one of the statuses (F, X, O) that LoadDeal accepts
                            ' for reloading a group into the screen.
                            myDR.Uploaded = "F"
                            myDR.ErrDesc = ""
                            ' Remarks, ValCode and ReferenceNo go through ToString, while the
                            ' other cells are assigned directly.
                            myDR.Remarks = .GetRowCellValue(i, "Remarks").ToString
                            myDR.qRepresentativeID = ""
                            myDR.TreasuryDealer = ""
                            myDR.Email_Status = ""
                            myDR.vaHedgeTagKey = .GetRowCellValue(i, "CurrencyPair")
                            myDR.ValCode = .GetRowCellValue(i, "ValCode").ToString
                            myDR.ReferenceNo = .GetRowCellValue(i, "ReferenceNo").ToString

                            myDR.DealerKeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            myDR.DealerKeyInBy = SecurityManager.CurrentUser.U_ID
                            myDR.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
                            myDR.KeyInBy = SecurityManager.CurrentUser.U_ID

                            PlacementDT.AddFoCurOrderTrnRow(myDR)
                            FendarenServices.RadarDerivativeService.UpdateFoCurOrdTrn(PlacementDT)

                        End If
                    End With
                Next i

                MessageBox.Show(MYLanguage.Str_RecordSaved, MYLanguage.Str_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' DataSource.Clear is late bound, so it works only while the grid's source is an
                ' object with a Clear method, such as a DataTable.
                GridControl1.DataSource.Clear()
            Else
                MessageBox.Show(MYLanguage.Str_NoRecord, MYLanguage.Stt_NotDone, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Init()
            Exit Sub

        Catch oExp As Exception
            If ExceptionPolicy.HandleException(oExp, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Empties the grid, runs Init, confirms with a message and puts focus back on the trade date.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            GridControl1.DataSource.Clear()
            Init()
            MessageBox.Show(strScreenCleared, hdrDone, MessageBoxButtons.OK, MessageBoxIcon.Information)

            dtpTradeDate.Focus()

            Exit Sub
        Catch oExp As Exception
            If ExceptionPolicy.HandleException(oExp, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            ' Init runs before the listing dialog opens, so the screen is reset even if the user
            ' picks nothing.
            Init()

            Dim myFrm As FormCurrencyFwdDealEntry
            myFrm = New FormCurrencyFwdDealEntry
            myFrm.ShowDialog()

            ' An empty listing result leaves the screen as Init left it. Otherwise the result is
            ' used as the group ID to load.
            If myFrm.GetListingResult() = "" Then
                'User cancelled
            Else
                LoadDeal(myFrm.GetListingResult())

                dtpTradeDate.Focus()
                ArrangeColumnOrder()
            End If

        Catch oExp As Exception
            If ExceptionPolicy.HandleException(oExp, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Loads the order group v_sFOGrpID into the screen. Header controls take their values from the
    ''' first row only, while the loop fills the per-row grid columns. The group's trimmed Uploaded
    ''' status picks the outcome: F, X and O load for editing; C and T show a message and run Init;
    ''' any other status skips the header and the loop but still locks controls and binds the rows.
    ''' bLoad is True while the load runs.
    ''' </summary>
    Private Sub LoadDeal(ByVal v_sFOGrpID As String)
        Try
            Dim NewClientRegionType As String = ""
            Dim NewClientType As String = ""
            Dim NewVeto As Boolean = True
            ' NewVetoErr starts as the string form of True, and VetoChecking later receives it for
            ' each open row.
            Dim NewVetoErr As String = NewVeto

            bLoad = True

            ' The grid is unbound first, so it is left empty when the group has no rows.
            GridControl1.DataSource = Nothing

            Dim MyDT As FoCurOrderTrnDataTable
            MyDT = FendarenServices.RadarDerivativeService.GetCurGrpID(v_sFOGrpID)

            If MyDT.Rows.Count > 0 Then
                gcReferencePrice.Visible = True

                ' These columns hold grid-only values. Columns.Add throws if a name already
                ' exists, so the fetched table must not already contain them.
                MyDT.Columns.Add("SettledAmt", GetType(Double))
                MyDT.Columns.Add("fRefPrice", GetType(Decimal))
                MyDT.Columns.Add("qMasterID", GetType(String))
                MyDT.Columns.Add("ClientType", GetType(String))
                MyDT.Columns.Add("ClientRegion", GetType(String))
                MyDT.Columns.Add("Veto", GetType(Boolean))
                MyDT.Columns.Add("VetoErr", GetType(String))

                'Check whether the transaction is still pending, cancelled or processed
                If Microsoft.VisualBasic.Trim(MyDT(0).Uploaded) = "F" Or Microsoft.VisualBasic.Trim(MyDT(0).Uploaded) = "X" Or Microsoft.VisualBasic.Trim(MyDT(0).Uploaded) = "O" Then
                    dtpTradeDate.EditValue = MyDT(0).TradeDate
                    dtpSpotDate.EditValue = MyDT(0).SettleDate
                    dtpMaturityDate.EditValue = MyDT(0).DEV_MaturityDate
                    dtpFixingDate.EditValue = MyDT(0).FixingDate

                    ' cmbFI is filled before its EditValue is set, and txtCshCP then copies the
                    ' text cmbFI shows for that value.
                    LoadCMB(cmbFI, Nothing)
                    Me.cmbFI.EditValue = MyDT(0).qCPCode
                    Me.txtCshCP.Text = Me.cmbFI.Text

                    Me.cmbCurrPair.SetMyValue(MyDT(0).CurrencyPair)
                    Me.cmbHedgeCurr.EditValue = MyDT(0).DEV_HedgeCurr

                    Me.cmbSettledCurr.EditValue = MyDT(0).SettledCurr

                    Me.CalcListWSPrice.EditValue = MyDT(0).RefPriceWS

                    Me.txtGroupID.Text = MyDT(0).qGroupID
                    Me.txtTreasuryDealer.Text = MyDT(0).TreasuryDealer

                    For i As Integer = 0 To MyDT.Rows.Count - 1
                        Call SetClientInfo(MyDT(i).qFundCode, NewClientRegionType, NewClientType)
                        MyDT.Rows(i)("ClientRegion") = NewClientRegionType
                        MyDT.Rows(i)("ClientType") = NewClientType

                        ' Each row sets bOpen, so when open and close rows are mixed, the last row
                        ' decides bOpen. That in turn decides the control states left after the
                        ' loop and the lock-downs below.
                        If MyDT(i).qTrnCode = "WO" Then 'open position
                            bOpen = True
                            ' bWSFlag chooses where the reference price is edited. With it set,
                            ' editing happens in the grid's fRefPrice column and CalcListWSPrice;
                            ' without it, in CalcListRefPrice with CalcCloseRefPrice. Open rows
                            ' make the list price editable (yellow), while close rows make it
                            ' read-only and, in the second case, make CalcCloseRefPrice editable
                            ' instead.
                            If bWSFlag Then
                                pcSettledAmt.Visible = False
                                pcListRefPrice.Visible = False
                                GridView1.Columns("fRefPrice").Visible = True
                                MyDT.Rows(i)("fRefPrice") = MyDT(i).RefPriceRetail
                                GridView1.Columns("fRefPrice").OptionsColumn.ReadOnly = False
                                GridView1.Columns("fRefPrice").AppearanceCell.BackColor = Color.LightGoldenrodYellow
                                Me.CalcListWSPrice.EditValue = MyDT(0).RefPriceWS
                                Me.CalcListWSPrice.Properties.ReadOnly = False
                                Me.CalcListWSPrice.BackColor = Color.LightGoldenrodYellow
                            Else
                                pcListRefPrice.Visible = True
                                GridView1.Columns("fRefPrice").Visible = False
                                Me.CalcListRefPrice.Properties.ReadOnly = False
                                Me.CalcListRefPrice.BackColor = Color.LightGoldenrodYellow
                                Me.CalcListRefPrice.EditValue = MyDT(0).RefPriceRetail
                                Me.CalcCloseRefPrice.Properties.ReadOnly = True
                                Me.CalcCloseRefPrice.BackColor = Color.White
                                Me.CalcCloseRefPrice.EditValue = MyDT(0).CloseRefPrice
                            End If

                            Me.txtHedgeTagKey.Text = MyDT(0).vaHedgeTagKey

                            ' A blank stored ValCode is produced by SetValCode, which runs with
                            ' bLoad cleared. The flag is set again right after.
                            If MyDT(0).ValCode = "" Then
                                bLoad = False
                                Call SetValCode()
                                bLoad = True
                            Else
                                Me.txtValCode.Text = MyDT(0).ValCode
                            End If

                            Me.txtRefNo.Text = MyDT(0).ReferenceNo

                            Me.txtTrnCode.Text = "FWD Open"
                            pcExRate.Visible = False

                            MyDT.Rows(i)("DEV_FaceValue") = MyDT(i).DEV_FaceValue
                            ' Only open rows run VetoChecking. Close rows are marked Veto True
                            ' with no error text.
                            NewVeto = VetoChecking(MyDT(i).qFundCode, MyDT(i).qStockCode, NewVetoErr, "")
                            MyDT.Rows(i)("Veto") = NewVeto
                            MyDT.Rows(i)("VetoErr") = NewVetoErr
                            MyDT.Rows(i)("qMasterID") = MyDT(i).qCurTrnCloseID
                        Else    'close position
                            bOpen = False
                            If bWSFlag Then
                                pcSettledAmt.Visible = True
                                Me.CalcSettleAmt.Value = MyDT(i).BuyWSAmt
                                Me.GridView1.Columns("WSProfit").Visible = True
                                Me.GridView1.Columns("fRefPrice").Visible = True
                                MyDT.Rows(i)("fRefPrice") = MyDT(i).RefPriceRetail
                                GridView1.Columns("fRefPrice").OptionsColumn.ReadOnly = True
                                GridView1.Columns("fRefPrice").AppearanceCell.BackColor = Color.White
                                Me.CalcListWSPrice.EditValue = MyDT(0).RefPriceWS
                                Me.CalcListWSPrice.Properties.ReadOnly = True
                                Me.CalcListWSPrice.BackColor = Color.White
                            Else
                                Me.CalcListRefPrice.EditValue = MyDT(0).RefPriceRetail
                                Me.CalcListRefPrice.Properties.ReadOnly = True
                                Me.CalcListRefPrice.BackColor = Color.White
                                Me.CalcCloseRefPrice.Properties.ReadOnly = False
                                Me.CalcCloseRefPrice.BackColor = Color.LightGoldenrodYellow
                                Me.CalcCloseRefPrice.EditValue = MyDT(0).CloseRefPrice
                            End If

                            Me.txtHedgeTagKey.Text = MyDT(0).vaHedgeTagKey
                            Me.txtValCode.Text = MyDT(0).ValCode
                            Me.txtRefNo.Text = MyDT(0).ReferenceNo
                            Me.txtTrnCode.Text = "FWD Close"
                            pcExRate.Visible = True
                            Me.CalcExRateBnk.EditValue = MyDT(0).ExchgRateWS
                            ' SettledAmt is filled from BuyRetailAmt, which SaveExcelToFO set from
                            ' SettledAmt. The face value is flipped back to the sign the grid
                            ' shows.
                            MyDT.Rows(i)("SettledAmt") = MyDT(i).BuyRetailAmt
                            MyDT.Rows(i)("DEV_FaceValue") = MyDT(i).DEV_FaceValue * (-1)
                            MyDT.Rows(i)("qMasterID") = MyDT(i).qCurTrnCloseID

                            MyDT.Rows(i)("Veto") = True
                            MyDT.Rows(i)("VetoErr") = ""

                        End If
                    Next

                    bNew = False
                ElseIf Microsoft.VisualBasic.Trim(MyDT(0).Uploaded) = "C" Then
                    MessageBox.Show(MYLanguage.Str_RecordAlreadyCancelled, MYLanguage.Hdr_Error, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Init()
                    Exit Sub
                ElseIf Microsoft.VisualBasic.Trim(MyDT(0).Uploaded) = "T" Then
                    MessageBox.Show(MYLanguage.Str_TranHasProcessed, MYLanguage.Hdr_Error, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Init()
                    Exit Sub
                End If
                ' Fund, pair and hedge currency are locked on any loaded group. Hedge tag, val
                ' code and reference number are locked only when bOpen ended False.
                Me.cmbFI.Enabled = False
                Me.cmbCurrPair.Enabled = False
                Me.cmbHedgeCurr.Enabled = False

                If bOpen = False Then
                    Me.txtHedgeTagKey.Enabled = False
                End If

                If bOpen = False Then
                    Me.txtValCode.Enabled = False
                End If
                If bOpen = False Then
                    Me.chkValCode.Enabled = False
                End If

                If bOpen = False Then
                    Me.txtRefNo.Enabled = False
                End If

                If bWSFlag = True Then
                    ' GetTotalAmt runs on the filled table, after the per-row columns have been
                    ' set.
                    Me.CalcTotalAmt.Value = New Decimal(GetTotalAmt(MyDT))
                End If

                Me.lblText.Visible = False

                GridControl1.DataSource = MyDT

                GridView1.BestFitColumns()
            End If 'order exists

            bLoad = False
        Catch oExp As Exception
            If ExceptionPolicy.HandleException(oExp, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a file, runs it through RunProcess with the screen in Excel mode, then
    ''' closes the Excel instance held in xlApp. During the run, bExcel and bExcelCurrPair are True
    ''' and bCalculate is False. Afterwards bCalculate is True and bExcelCurrPair False, while
    ''' bExcel stays True and the listing buttons stay disabled.
    ''' </summary>
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Try
            Dim strFilename As String
            Dim openDlg As New OpenFileDialog()
            Dim bErr As Boolean
            openDlg.Title = MYLanguage.Hdr_OpenFileDialog
            openDlg.InitialDirectory = "C:\"

            If openDlg.ShowDialog() = DialogResult.OK Then
                If openDlg.FileName <> "" Then
                    strFilename = openDlg.FileName
                    bErr = False

                    grpUploadErrorList.Visible = True
                    ListBoxExcelUpload.Items.Clear()
                    ' Old errors and rows are cleared first, so the list and the grid show only
                    ' this file's results.
                    GridControl1.DataSource.Clear()

                    bExcel = True
                    bExcelCurrPair = True
                    bCalculate = False
                    btnList.Enabled = False
                    btnListHolding.Enabled = False
                    SetExcelImportScreen()
                    ' RunProcess reports its outcome through bErr, which is passed by reference.
                    RunProcess(strFilename, bErr)

                    ' Both outcomes disable gcOrderInfo and pcRelatedInfo. Only a False bErr bolds
                    ' the row totals, fits the columns and shows the message below.
                    If bErr = True Then
                        gcOrderInfo.Enabled = False
                        pcRelatedInfo.Enabled = False
                    Else
                        gcOrderInfo.Enabled = False
                        pcRelatedInfo.Enabled = False
                        txtTotalRow.ForeColor = Color.BlueViolet
                        txtTotalRow.Font = New Font(txtTotalRow.Font, FontStyle.Bold)
                        lblTotalRow.ForeColor = Color.DarkViolet
                        lblTotalRow.Font = New Font(lblTotalRow.Font, FontStyle.Bold)

                        GridView1.BestFitColumns()
                        MessageBox.Show("Validation Failed! Please check the upload file!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                    ' Sorting groups the rows by transaction code and then by qMasterID.
                    GridView1.Columns("qTrnCode").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    GridView1.Columns("qMasterID").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    bCalculate = True
                    bExcelCurrPair = False
                End If
                ' The Excel cleanup runs whenever the dialog returns OK, even if no file name came
                ' back. DisplayAlerts is turned off so that closing the workbooks raises no save
                ' prompts.
                xlApp.DisplayAlerts = False
                xlApp.Workbooks.Close()
                xlApp.Quit()
                Dim hWnd As IntPtr = IntPtr.Zero
                Dim hWnd2 As New IntPtr(xlApp.Parent.Hwnd)
                ' Collecting and then waiting for finalizers lets the .NET wrappers of Excel COM
                ' objects release their references.
                GC.Collect()
                GC.WaitForPendingFinalizers()
                Dim processId As Integer
                ' GetWindowThreadProcessId gives the process that owns Excel's window. Killing it
                ' ensures the Excel process does not keep running after Quit. An Excel without a
                ' window (handle 0) runs no process of its own, so there is none to end.
                If hWnd2 <> IntPtr.Zero Then
                    GetWindowThreadProcessId(hWnd2, processId)
                    Process.GetProcessById(processId).Kill()
                End If

            End If

        Catch oExp As Exception
            ' Excel is shut down here only when the policy asks for a rethrow. If the policy
            ' returns False, the exception is dropped and Excel is left as it was.
            If ExceptionPolicy.HandleException(oExp, "PresentationPolicy") Then

                Dim hWnd As IntPtr = IntPtr.Zero
                Dim hWnd2 As New IntPtr(xlApp.Parent.Hwnd)

                xlApp.DisplayAlerts = False
                xlApp.Workbooks.Close()
                xlApp.Quit()
                GC.Collect()
                GC.WaitForPendingFinalizers()
                Dim processId As Integer
                If hWnd2 <> IntPtr.Zero Then
                    GetWindowThreadProcessId(hWnd2, processId)
                    Process.GetProcessById(processId).Kill()
                End If

                Throw

            End If
        End Try

    End Sub

End Class
