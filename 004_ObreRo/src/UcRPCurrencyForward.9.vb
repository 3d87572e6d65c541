' Imports currency forward deals from an Excel sheet into the grid, loads held forwards as close
' deals, and reruns limit veto checks on each row. RunProcess starts Excel in the xlApp field.
' GetMaxRecord then sizes the sheet, and ImportProcess copies the rows into a DataTable bound to
' GridControl1 before filling in veto results and reference prices. btnListHolding_Click builds
' close rows in DTCFDeal from a selection dialog and clears bOpen, which changes when VetoChecking
' consults the limit engine. btnRefresh_Click reruns VetoChecking over the grid, using each row's
' stock code after an Excel import or a joined currency description for manual open deals.
Imports PelnoVik.FendarenServices
Imports NordeTor.Validator
Imports DevExpress.XtraCharts
Imports System.Runtime.Serialization.Json

Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports PelnoVik
Imports DevExpress.XtraReports.UI
Imports FendarenControls
Imports FendarenCommonLib.ClassCommonLib

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Function GetMaxRecord(Optional ByVal v_ObjSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing) As Integer
        Dim i_Result As Integer
        Try
            i_Result = CInt(xlApp.WorksheetFunction.CountA(v_ObjSheet.Range("I:I")) + 1)
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
        Return i_Result
    End Function

    ''' <summary>
    ''' Copies sheet rows 3 through ov_iMaxRec into a new DataTable named after v_sProdType and
    ''' binds it to GridControl1, then normalises each row and fills in its veto result. On any
    ''' failure it closes the workbooks, quits and kills the Excel process, and rethrows.
    ''' </summary>
    Private Sub ImportProcess(ByVal v_sProdType As String, ByVal v_ObjSheet As Microsoft.Office.Interop.Excel.Worksheet, Optional ByVal ov_iMaxRec As Integer = 0)
        Dim i_Result As Integer
        Dim objcellvalue As Microsoft.Office.Interop.Excel.Range
        Dim sImportCols As String = ""
        Dim dtImportData As New System.Data.DataTable
        Dim r As System.Data.DataRow

        Try
            objcellvalue = Nothing

            Dim objUsedRange As Microsoft.Office.Interop.Excel.Range = v_ObjSheet.UsedRange

            objcellvalue = v_ObjSheet.Range("2:2")
            Dim I As Integer = 3
            ' Entries are separated by '|', and their order must match the sheet columns from A
            ' onward, because the cell loop below fills columns by position. There are 21 entries,
            ' so a 22nd sheet column is never read.
            sImportCols = "qTrnCode|TradeDate,Date|SettleDate,Date|MaturityDate,Date|FixingDate,Date|qCPCode|CurrencyPair|HedgeCurrency|SettledCurrency|"
            sImportCols &= "qFundCode|CloseRefPrice,Decimal,0|ForwardPrice,Decimal,0|DEV_FaceValue,Double,0|SettledAmt,Double,0|Remarks|ValCode|ReferenceNo|qStockCode|qMasterID|fRefPrice,Decimal,0|HoldingLeft"
            dtImportData = ModClientUtility.QuickDTColumn(dtImportData, sImportCols)
            dtImportData.TableName = v_sProdType
            ' Data starts at row 3; row 2, read above, is not copied.
            For J1 As Integer = I To ov_iMaxRec
                i_Result = 0
                r = dtImportData.NewRow()
                objcellvalue = v_ObjSheet.Range(J1 & ":" & J1)
                ' Iterating a whole-row range walks the cells left to right, and the Exit For
                ' below stops after the last table column, so the rest of the row is never
                ' visited. A value that cannot convert to a typed column throws and ends in the
                ' Catch.
                For Each objCell As Object In objcellvalue
                    i_Result += 1
                    If i_Result > dtImportData.Columns.Count Then Exit For
                    r(i_Result - 1) = objCell.value
                Next
                dtImportData.Rows.Add(r)
            Next
            ' Veto and VetoErr are not part of the sheet layout. They are added after the rows so
            ' the loop below can write each row's check result.
            If dtImportData.Columns.Contains("Veto") = False Then
                dtImportData.Columns.Add("Veto", GetType(System.Boolean)) 'v5.0.6
                dtImportData.Columns.Item("Veto").DefaultValue = True
            End If
            If dtImportData.Columns.Contains("VetoErr") = False Then
                dtImportData.Columns.Add("VetoErr", GetType(System.String)) 'v5.0.6
                dtImportData.Columns.Item("VetoErr").DefaultValue = ""
            End If
            GridControl1.DataSource = dtImportData
            ' Clearing the sort keeps grid row i aligned with dtImportData.Rows(i), which the loop
            ' reads directly by the same index.
            GridView1.ClearSorting()

            Dim v_sVetoErr As String = ""
            Dim bVeto As Boolean

            With GridView1
                For i = 0 To .RowCount - 1
                    GridView1.SetRowCellValue(i, "qRepresentativeID", "")
                    GridView1.SetRowCellValue(i, "WSProfit", "")
                    GridView1.SetRowCellValue(i, "qInstructionID", "")
                    GridView1.SetRowCellValue(i, "qGroupID", "")
                    GridView1.SetRowCellValue(i, "qCurTrnID", "")
                    ' Currency codes are trimmed and upper-cased, so a cell such as " usd " is
                    ' stored as "USD".
                    GridView1.SetRowCellValue(i, "CurrencyPair", UCase(Trim(dtImportData.Rows(i).Item("CurrencyPair"))))
                    GridView1.SetRowCellValue(i, "HedgeCurrency", UCase(Trim(dtImportData.Rows(i).Item("HedgeCurrency"))))
                    GridView1.SetRowCellValue(i, "SettledCurrency", UCase(Trim(dtImportData.Rows(i).Item("SettledCurrency"))))

                    ' VetoChecking resets v_sVetoErr on every call, so no message carries over
                    ' from the previous row.
                    bVeto = VetoChecking(.GetRowCellValue(i, "qFundCode"), .GetRowCellValue(i, "qStockCode"), v_sVetoErr, .GetRowCellValue(i, "qTrnCode"))
                    .SetRowCellValue(i, "Veto", bVeto)
                    .SetRowCellValue(i, "VetoErr", v_sVetoErr)

                    ' The master ID is kept only for "WC" rows and blanked for all others.
                    If .GetRowCellValue(i, "qTrnCode") = "WC" Then
                        .SetRowCellValue(i, "qMasterID", dtImportData.Rows(i).Item("qMasterID"))
                    Else
                        .SetRowCellValue(i, "qMasterID", "")
                    End If
                    ' For a "WO" row, CloseRefPrice moves into fRefPrice and is then zeroed; for
                    ' other rows it is copied only when fRefPrice is 0. Example: a WO row with
                    ' CloseRefPrice 7.8 and fRefPrice 7.7 ends with fRefPrice 7.8 and
                    ' CloseRefPrice 0, while a WC row with fRefPrice 0 and CloseRefPrice 7.8 ends
                    ' with both at 7.8.
                    If .GetRowCellValue(i, "fRefPrice") = 0 Or .GetRowCellValue(i, "qTrnCode") = "WO" Then
                        .SetRowCellValue(i, "fRefPrice", .GetRowCellValue(i, "CloseRefPrice"))
                    End If
                    If .GetRowCellValue(i, "qTrnCode") = "WO" Then .SetRowCellValue(i, "CloseRefPrice", 0)
                Next
            End With
        Catch ex As Exception
            ' The policy result is ignored here; the exception is always rethrown after cleanup.
            Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            Dim e As New System.IntPtr
            Dim id As Integer
            ' This is the window handle of the Excel instance, used after Quit to find its process
            ' id.
            e = New System.IntPtr(xlApp.Parent.Hwnd)
            xlApp.DisplayAlerts = False
            xlApp.Workbooks.Close()
            xlApp.Quit()
            ' Collecting and waiting for finalizers gives the remaining COM references a chance to
            ' be released so Quit can take effect. If the handle is set, the process is then
            ' killed by id.
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            'KILL EXCEL PROCESS DIRECTLY
            If e <> IntPtr.Zero Then
                GetWindowThreadProcessId(e, id)
                Dim p = Process.GetProcessById(id)
                p.Kill()
            End If
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Opens the workbook in xlApp, which the caller closes, and reads the deals of its first sheet
    ''' into the grid. r_bPassed comes back True when every imported row passes the upload checks;
    ''' otherwise the first failure is listed under 'Error'.
    ''' </summary>
    Private Sub RunProcess(ByVal v_sFileName As String, ByRef r_bPassed As Boolean)
        Dim objSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim sErrMsg As String = ""

        ' Starts a new late-bound Excel instance and stores it in xlApp, the field that
        ' GetMaxRecord and ImportProcess use and that ImportProcess shuts down on failure.
        xlApp = CreateObject("Excel.Application")
        objSheet = xlApp.Workbooks.Open(v_sFileName).Sheets(1)
        ImportProcess(CurrencyForward, objSheet, GetMaxRecord(objSheet))

        ' The validation runs over the grid that ImportProcess has just filled; only its message
        ' is shown here.
        r_bPassed = ValidateFWDExcelEntry(sErrMsg)
        If r_bPassed = False Then
            ListBoxExcelUpload.Items.Add(sErrMsg)
        End If
    End Sub

    ''' <summary>
    ''' Loads held forwards chosen in a dialog as close deals in DTCFDeal. bLoad stays True while
    ''' loading and is reset on both the cancel path and the finish path.
    ''' </summary>
    Private Sub btnListHolding_Click(sender As Object, e As EventArgs) Handles btnListHolding.Click
        Try
            Dim v_sRegion As String = ""
            Dim v_sType As String = ""
            Dim v_sStockCode As String = ""

            bLoad = True
            Using frmListHolding As New FormCurrencyFwdHolding

                Me.Cursor = Cursors.WaitCursor
                frmListHolding.Initialize(True)
                frmListHolding.ShowDialog()

                DTGrid = New System.Data.DataTable
                DTGrid = frmListHolding.ReturnSelectedTran()
            End Using
            ' Nothing from the dialog means no selection came back, and the screen is left as it
            ' was.
            If DTGrid Is Nothing Then
                Me.Cursor = Cursors.Default
                bLoad = False
                Exit Sub
            Else
                Me.Cursor = Cursors.Default
            End If

            ' A returned table with no rows switches the screen back to open mode in the Else
            ' branch.
            If DTGrid.Rows.Count > 0 Then
                '***-- v5.2.7 | 20230817
                Call Me.Init()

                DTCFDeal.Rows.Clear()
                gcReferencePrice.Visible = True
                txtTrnCode.Text = "FWD Close"
                pcExRate.Visible = True
                ' Header controls such as the dates, combos and text boxes are overwritten on each
                ' pass, so with several holdings they end up showing the last holding's values,
                ' while each holding still adds its own row.
                For i = 0 To DTGrid.Rows.Count - 1
                    Dim drNew As System.Data.DataRow = DTCFDeal.NewRow

                    drNew("qFundCode") = DTGrid(i).Item("qFundCode")
                    drNew("DEV_FaceValue") = DTGrid(i).Item("UnitFaceValue")
                    drNew("qGroupID") = DTGrid(i).Item("ParcelID") 'v5.0.5
                    drNew("qCurTrnID") = "" 'v5.0.5
                    drNew("qMasterID") = DTGrid(i).Item("qMasterID") 'v5.0.6

                    SetClientInfo(DTGrid(i).Item("qFundCode"), v_sRegion, v_sType)
                    drNew("ClientRegion") = v_sRegion
                    drNew("ClientType") = v_sType
                    drNew("Veto") = True
                    drNew("VetoErr") = ""
                    v_sStockCode = DTGrid(i).Item("qStockCode").ToString

                    dtpTradeDate.EditValue = dtBoBizDate
                    dtpSpotDate.EditValue = dtBoBizDate
                    dtpMaturityDate.EditValue = DTGrid(i).Item("MaturityDate")
                    dtpFixingDate.EditValue = DTGrid(i).Item("NCD")
                    LoadCMB(cmbFI, Nothing)
                    cmbFI.Text = GetParam(v_sStockCode, "*", 4) 'LookUp arr loading
                    Dim sCurrPair As String = txtCurr1.Text & "/" & txtCurr2.Text 'Trade position
                    Dim sCurrPairRev As String = txtCurr2.Text & "/" & txtCurr1.Text 'Hedge position
                    cmbCurrPair.SetMyValue(FendarenServices.UtilityService.GetDesc("qCurrencyPair", "aaDerSecurityPdf", "qStockCode", v_sStockCode, ""))
                    cmbHedgeCurr.Text = GetParam(v_sStockCode, "*", 2)
                    cmbSettledCurr.Text = GetParam(v_sStockCode, "*", 3)
                    txtGroupID.Text = "" '5.0.5.1

                    '---v5.1.5 | 20210304 | Add Precess
                    txtCurr1.Text = GetParam(v_sStockCode, "*", 2)
                    txtCurr2.Text = GetParam(v_sStockCode, "*", 3)
                    txtCshCP.Text = GetParam(v_sStockCode, "*", 4)

                    ' In WS mode the reference price is shown and locked per row in the grid.
                    ' Otherwise it goes into the list price box, and the closing price box stays
                    ' editable with a yellow background.
                    If bWSFlag Then
                        GridView1.Columns.Item("fRefPrice").Visible = True   ''v5.0.4
                        GridView1.Columns.Item("fRefPrice").OptionsColumn.ReadOnly = True
                        GridView1.Columns.Item("fRefPrice").AppearanceCell.BackColor = Color.White

                        GridView1.Columns.Item("WSProfit").Visible = True

                        drNew("fRefPrice") = DTGrid(i).Item("fRefPrice")
                        CalcListWSPrice.Value = DTGrid(i).Item("WSPrice")
                        CalcListWSPrice.Properties.ReadOnly = True
                        CalcListWSPrice.BackColor = Color.White
                    Else
                        GridView1.Columns.Item("WSProfit").Visible = False
                        GridView1.Columns.Item("fRefPrice").Visible = False
                        CalcListRefPrice.Value = DTGrid(i).Item("fRefPrice")
                        CalcListRefPrice.Properties.ReadOnly = True
                        CalcListRefPrice.BackColor = Color.White
                        CalcCloseRefPrice.Value = DTGrid(i).Item("fRefPrice")
                        CalcCloseRefPrice.Properties.ReadOnly = False
                        CalcCloseRefPrice.BackColor = Color.LightGoldenrodYellow
                    End If

                    DTCFDeal.Rows.Add(drNew)
                    txtHedgeTagKey.Text = DTGrid(i).Item("vaHedgeTagKey")
                    txtValCode.Text = DTGrid(i).Item("ValCode")
                    txtRefNo.Text = DTGrid(i).Item("ContractNote")
                Next
                If bWSFlag Then
                    pcSettledAmt.Visible = True
                    ' The total settled amount is summed over all close rows once the loop has
                    ' added them.
                    CalcTotalAmt.Value = GetTotalAmtHolding(DTCFDeal)
                End If

                ' The fields that identify the held forward are locked, so the close deal keeps
                ' the holding's instrument.
                cmbFI.Enabled = False
                cmbCurrPair.Enabled = False
                cmbHedgeCurr.Enabled = False

                txtHedgeTagKey.Enabled = False
                txtValCode.Enabled = False
                txtRefNo.Enabled = False
                chkValCode.Enabled = False
                lblText.Visible = False

                GridControl1.DataSource = DTCFDeal
                Call GridView1.BestFitColumns()
                GridView1.ExpandAllGroups()

                ' Clearing bOpen marks the screen as a close. VetoChecking then skips the limit
                ' engine unless a row's code is "WO", and btnRefresh_Click skips manual rows.
                bNew = False
                bOpen = False

                Call ArrangeColumnOrder()
            Else
                bOpen = True
                DTCFDeal.Rows.Clear()
                Call Init()
            End If

            bLoad = False

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the veto check on every grid row and writes the results into the veto columns.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            Dim bVeto As Boolean = True
            ' sVetoErr starts as "True" but is overwritten by each VetoChecking call.
            Dim sVetoErr As String = bVeto
            Dim sFundCode As String
            Dim sCommDesc As String = ""

            If bExcel = False Then
                If bOpen = True Then
                    '---v4.4.2.1 
                    sCommDesc = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue

                    With GridView1
                        For i = 0 To .RowCount - 1
                            ' A missing fund code becomes "", which makes VetoChecking skip the
                            ' limit engine and report a pass.
                            If .GetRowCellValue(i, "qFundCode") Is Nothing Then
                                sFundCode = ""
                            Else
                                sFundCode = .GetRowCellValue(i, "qFundCode").ToString
                            End If

                            bVeto = VetoChecking(sFundCode, sCommDesc, sVetoErr)
                            .SetRowCellValue(i, GvVeto, bVeto)
                            .SetRowCellValue(i, GvVetoErr, sVetoErr)
                        Next
                    End With

                End If
            Else
                ' After an Excel import, each row is checked with its own stock code and
                ' transaction code, whatever the value of bOpen.
                With GridView1
                    For i = 0 To .RowCount - 1
                        bVeto = VetoChecking(.GetRowCellValue(i, "qFundCode"), .GetRowCellValue(i, "qStockCode"), sVetoErr, .GetRowCellValue(i, "qTrnCode"))
                        .SetRowCellValue(i, GvVeto, bVeto)
                        .SetRowCellValue(i, GvVetoErr, sVetoErr)
                    Next
                End With
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns whether the fund may trade the instrument, and sets v_sVetoErr to "True" on a pass
    ''' or "False - " plus the engine message on a veto. When the limit engine is not called, the
    ''' result is always a pass.
    ''' </summary>
    Private Function VetoChecking(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef v_sVetoErr As String, Optional ByVal v_sTrnCode As String = "") As Boolean
        VetoChecking = True
        v_sVetoErr = ""  'v5.4.20

        ' And binds tighter than Or, so the engine is asked only when the fund code is not empty
        ' and either the screen is in open mode with no transaction code or the code is "WO".
        ' Example: a "WC" row never reaches the engine, but a "WO" row does even when bOpen is
        ' False.
        If (bOpen = True And v_sTrnCode = "" Or v_sTrnCode = "WO") And v_sFundCode <> "" Then
            VetoChecking = FendarenServices.LimitEngineService.GetVetoByFundStock(v_sFundCode, v_sStockCode, v_sVetoErr, "FWD")
        End If

        If Not VetoChecking Then
            ' The Boolean is concatenated as its text, so an engine message M becomes "False - M".
            v_sVetoErr = VetoChecking & " - " & v_sVetoErr
        Else
            v_sVetoErr = VetoChecking
        End If
        Return VetoChecking
    End Function

    ''' <summary>
    ''' Hides the grid columns that only an Excel import fills, and shows the transaction code label
    ''' and box for manual entry.
    ''' </summary>
    Private Sub ClearExcelImportScreen()
        Try
            Dim v_View As DevExpress.XtraGrid.Views.Grid.GridView

            v_View = GridView1
            v_View.Columns.Item("qTrnCode").Visible = False
            v_View.Columns.Item("TradeDate").Visible = False
            v_View.Columns.Item("SettleDate").Visible = False
            v_View.Columns.Item("MaturityDate").Visible = False
            v_View.Columns.Item("FixingDate").Visible = False

            v_View.Columns.Item("CurrencyPair").Visible = False
            v_View.Columns.Item("HedgeCurrency").Visible = False
            v_View.Columns.Item("SettledCurrency").Visible = False
            v_View.Columns.Item("qStockCode").Visible = False  '**FWD stockcode
            v_View.Columns.Item("qCPCode").Visible = False

            v_View.Columns.Item("ForwardPrice").Visible = False  'v5.0.3
            v_View.Columns.Item("qMasterID").Visible = False  'v5.0.6
            v_View.Columns.Item("SettledAmt").Visible = False  'v5.0.5
            v_View.Columns.Item("fRefPrice").Visible = False  'v5.0.6

            v_View.Columns.Item("ReferenceNo").Visible = False  'v5.1.1
            v_View.Columns.Item("ValCode").Visible = False

            lblTrnCode.Visible = True
            txtTrnCode.Visible = True
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
