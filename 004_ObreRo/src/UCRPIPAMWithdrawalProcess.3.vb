' Builds the screen's withdrawal-processing behaviour: a one-row withdrawal template exported to
' an .xls workbook through Excel automation, plus the handlers that remove or reject the rows held
' in dtCapital, colour grid status cells, and fill in fund details when a fund code is picked. The
' export path builds a DataTable, hands it to AddNewSheet, which uses WriteHeader, GetCharCol and
' ConvertDTToArray to fill the active sheet, and then saves, closes and releases the COM objects.
' Long server calls are wrapped in ShowWaitForm(True) and ShowWaitForm(False). LastNav and
' LastExchgRate are reset and refilled whenever the fund code changes.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_Accounting
Imports System.IO
Imports PdfSharp.Pdf
Imports PdfSharp
Imports PdfSharp.Drawing
Imports System.Transactions

Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Reloads the combo list filtered by the typed text and opens the popup. In VB an empty string
    ''' compares equal to Nothing, so empty text skips the reload as well as a null one. Sender is
    ''' untyped, so Text and ShowPopup are resolved late.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text <> Nothing Then
                LoadCMB(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            ' The policy decides whether the exception is rethrown or swallowed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The Excel instance is created before the save dialog opens, so every exit path must call
    ''' Quit and release it, including the cancel branch below.
    ''' </summary>
    Private Sub btnGenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenFile.Click
        Dim Excel As New Microsoft.Office.Interop.Excel.Application
        Dim wbObj As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Try
            Dim filname As String = Nothing
            Using frmSave As New SaveFileDialog()
                frmSave.RestoreDirectory = True
                frmSave.Filter = "Excel XLS Files(*.xls)|*.xls"
                frmSave.FilterIndex = 3
                If frmSave.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    filname = frmSave.FileName

                    Dim dsUnit As New DataSet
                    Dim dtUnit As New DataTable

                    Dim dtFeeGenApp As New DataTable

                    Dim oMissing As Object = System.Reflection.Missing.Value


                    ' The new workbook starts with one sheet. AddNewSheet is called with True, so
                    ' it adds another sheet, which becomes the active one and is named WITHDRAWAL.
                    Excel.SheetsInNewWorkbook = 1
                    With Excel
                        wbObj = .Workbooks.Add(oMissing)
                        dtFeeGenApp.Columns.Add(New DataColumn("FundCode", GetType(String)))
                        dtFeeGenApp.Columns.Add(New DataColumn("RequestDate", GetType(DateTime)))
                        dtFeeGenApp.Columns.Add(New DataColumn("Amount", GetType(Decimal)))
                        dtFeeGenApp.Columns.Add(New DataColumn("Type", GetType(String)))
                        dtFeeGenApp.Columns.Add(New DataColumn("Remark", GetType(String)))

                        ' A single sample row shows the expected layout: fund PS0001, the business
                        ' date, amount 0, and "Full/Partial" as the type hint.
                        Dim newDTRow As DataRow = dtFeeGenApp.NewRow()
                        newDTRow("FundCode") = "PS0001"
                        newDTRow("RequestDate") = dtBoBizDateCycle2
                        newDTRow("Amount") = 0
                        newDTRow("Type") = "Full/Partial"
                        newDTRow("Remark") = ""
                        dtFeeGenApp.Rows.Add(newDTRow)
                        ' Header goes in row 1, so the sample row lands in row 2.
                        Me.AddNewSheet(Excel, dtFeeGenApp, True, "WITHDRAWAL", 1)

                        .Caption = "CYDATRA Withdrawal Process"
                        .Visible = True
                        .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMaximized
                        .UserControl = True
                    End With


                    '''''''     SAVE 
                    If filname IsNot Nothing AndAlso filname.Trim <> "" Then
                        ' Alerts are turned off so SaveAs overwrites an existing file without
                        ' prompting. xlWorkbookNormal matches the .xls filter.
                        wbObj.Application.DisplayAlerts = False
                        wbObj.SaveAs(filname, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, oMissing, oMissing, oMissing, oMissing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlExclusive, oMissing, oMissing, oMissing, oMissing, oMissing)
                    End If

                    ' Close(True) saves pending changes before Quit. ReleaseObject resolves to
                    ' releaseObject because VB names are case-insensitive.
                    wbObj.Close(True)
                    Excel.Quit()

                    ReleaseObject(wbObj)
                    ReleaseObject(Excel)

                    MessageBox.Show("Your File is successfully saved in " & filname)

                Else
                    Excel.Quit()
                    ReleaseObject(Excel)
                End If
            End Using
        Catch ex As Exception
            ' Only the objects created so far are released. Alerts are disabled first so Quit does
            ' not stop on an unsaved-workbook prompt.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            If wbObj IsNot Nothing Then ReleaseObject(wbObj)
            Excel.DisplayAlerts = False
            Excel.Quit()
            ReleaseObject(Excel)
        End Try
    End Sub

#Region "Function to generate file in 'xls' format"
    ''' <summary>
    ''' Sheets.Add makes the new sheet active, so the ActiveSheet calls then target it. Data starts
    ''' in column A one row below the header. For 1 row × 5 columns with header row 1, A2 is resized
    ''' to A2:E2 and the whole array is written in one Value assignment.
    ''' </summary>
    Sub AddNewSheet(ByVal Excel As Microsoft.Office.Interop.Excel.Application, ByVal v_Dt As DataTable, ByVal v_bAddNewSheet As Boolean, ByVal v_sSheetName As String, ByVal v_iHeaderRow As Integer)
        If v_bAddNewSheet = True Then Excel.Sheets.Add()
        Excel.ActiveSheet.Name = v_sSheetName
        WriteHeader(Excel.ActiveSheet, v_Dt, v_iHeaderRow)
        Dim rngTable As Microsoft.Office.Interop.Excel.Range = Excel.Range("A" & v_iHeaderRow + 1)
        If v_Dt.Rows.Count <> 0 Then rngTable = rngTable.Resize(v_Dt.Rows.Count, v_Dt.Columns.Count)
        rngTable.Value = ConvertDTToArray(v_Dt)
        Excel.Columns.AutoFit()
    End Sub

    ''' <summary>
    ''' Writes column names across the header row and sets a whole-column number format chosen by
    ''' the column's CLR type name in upper case. For example, a Decimal column gives "DECIMAL" and
    ''' the money format. The format column letter comes from position i + 1, counted from column A.
    ''' </summary>
    Sub WriteHeader(ByVal v_Obj As Object, ByVal v_DT As DataTable, Optional ByVal v_iHeaderRow As Integer = 1, Optional ByVal v_iStartCol As Integer = 1)
        For i As Integer = 0 To v_DT.Columns.Count - 1
            v_Obj.Cells(v_iHeaderRow, v_iStartCol + i).Value = v_DT.Columns(i).ColumnName
            Dim sFormatCol As String = GetCharCol(i + 1, v_Obj)
            With v_Obj
                Select Case UCase(v_DT.Columns(i).DataType.Name)
                    Case "DATETIME"
                        .Range(sFormatCol & ":" & sFormatCol).NumberFormat = ModClientUtility.GetFormatString("DATE", 2)
                    Case "DOUBLE", "DECIMAL"
                        .Range(sFormatCol & ":" & sFormatCol).NumberFormat = ModClientUtility.GetFormatString("MONEY", 2)
                    Case "FLOAT"
                        .Range(sFormatCol & ":" & sFormatCol).NumberFormat = ModClientUtility.GetFormatString("RATE", 2)
                    Case "INT16", "INT32", "INTEGER"
                        .Range(sFormatCol & ":" & sFormatCol).NumberFormat = ModClientUtility.GetFormatString("CUST", 0)
                End Select
            End With
        Next

        ' Bolds the entire header row, e.g. range "1:1" for header row 1.
        v_Obj.Range(v_iHeaderRow & ":" & v_iHeaderRow).EntireRow.Font.Bold = True
    End Sub

    ''' <summary>
    ''' A cell's Address is absolute, e.g. column 3 gives "$C$1". Splitting on "$" yields "", "C",
    ''' "1", and element 1 is the letter. Column 28 gives "$AB$1" and then "AB".
    ''' </summary>
    Function GetCharCol(ByVal v_iCol As Integer, ByVal v_WorkSheet As Object) As String
        Return Split(v_WorkSheet.Cells(1, v_iCol).address.ToString, "$")(1)
    End Function

    ''' <summary>
    ''' Copies the table into a rows × columns object array so Excel receives it in a single
    ''' Range.Value call rather than one COM call per cell. Bounds are Count − 1 because VB array
    ''' declarations give upper bounds.
    ''' </summary>
    Function ConvertDTToArray(ByVal v_DT As DataTable) As Object(,)
        Dim iRowDT As Integer
        Dim iColDT As Integer
        Dim Obj(v_DT.Rows.Count - 1, v_DT.Columns.Count - 1) As Object

        For iRowDT = 0 To v_DT.Rows.Count - 1
            For iColDT = 0 To v_DT.Columns.Count - 1
                Obj(iRowDT, iColDT) = v_DT(iRowDT)(iColDT)
            Next
        Next
        ConvertDTToArray = Obj
    End Function

    ''' <summary>
    ''' ReleaseComObject drops the runtime wrapper's hold on the Excel object. Setting obj to
    ''' Nothing only clears this ByVal parameter, not the caller's variable. GC.Collect in Finally
    ''' runs whether or not the release threw.
    ''' </summary>
    Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' CloseForm(False) is called first so only one wait form is ever open. The False argument
    ''' stops it throwing when no form is open.
    ''' </summary>
    Private Sub ShowWaitForm(ByVal bCaption As Boolean)
        Try
            If bCaption = True Then
                SplashScreenManager.CloseForm(False)
                SplashScreenManager.ShowForm(Me, GetType(FormProcessing), True, True)
            Else
                SplashScreenManager.CloseForm(False)
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Works on SplashScreenManager.Default, so a wait form must already be open from
    ''' ShowWaitForm(True). The description always gets " Please wait..." appended, so the default
    ''' gives just that text.
    ''' </summary>
    Private Sub SetWaitFormText(ByVal v_sCaption As String, Optional ByVal v_sDesc As String = "")
        Try

            SplashScreenManager.Default.SetWaitFormCaption(v_sCaption)
            SplashScreenManager.Default.SetWaitFormDescription(v_sDesc & " Please wait...")

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            ' Both branches below need at least one row, and the delete loop reads row 0 before
            ' any bounds check.
            If dtCapital.Rows.Count < 1 Then
                System.Windows.Forms.MessageBox.Show("No record. Please add in!", MainMdl.MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The action depends on the button caption: the Reject caption sends the whole table to
            ' the server, and any other caption deletes the selected rows.
            If btnRemove.Text = MainMdl.MYLanguage.Btn_Reject Then

                ' Rejection sends the whole dtCapital table with "C1" and then reloads the grid.
                ' If the call throws, the Catch block closes the wait form.
                If System.Windows.Forms.MessageBox.Show("Are you sure to REJECT selected request?" + vbCrLf + "All fees will be deleted and rejection cannot reverse.", "Are you sure to continue?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
                    ShowWaitForm(True)
                    Call FendarenServices.CapitalService.WithdrawalRequestApproveReject(dtCapital, "C1")
                    LoadGrid("N/A", "W")
                    ShowWaitForm(False)
                    MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else

                ' RemoveAt shifts the next row into index i, so i only advances past unselected
                ' rows. Rows whose qTempTrnID is "N/A" are dropped locally only, while others are
                ' deleted on the server first. A server failure stops the loop, and rows already
                ' removed stay removed.
                If System.Windows.Forms.MessageBox.Show(MainMdl.MYLanguage.Stc_AreYouSureToDelete, MainMdl.MYLanguage.Str_AreYouSure, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                    Dim i As Integer = 0
                    Dim drExit As Boolean = False

                    Do While drExit = False

                        If dtCapital(i)("Select") = True Then
                            If Not (dtCapital(i).Item("qTempTrnID") = "N/A") Then
                                If FendarenServices.CapitalService.DeleteCYDATRAWithdrawal(dtCapital(i).Item("qTempTrnID")) = False Then
                                    MessageBox.Show("Failed to delete from server." & " qTempTrnID = " & dtCapital(i)("qTempTrnID"), "Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                End If
                            End If
                            dtCapital.Rows.RemoveAt(i)
                        Else
                            i += 1
                        End If

                        ' Trace for [sel, unsel, sel]: i=0 is removed, leaving [unsel, sel]. i=0
                        ' is unselected, so i becomes 1, the last index. The block below removes
                        ' that row and ends the loop. If the table empties, for example after one
                        ' selected row, i=0 exceeds −1 and the loop exits.
                        If i > dtCapital.Rows.Count - 1 Then
                            drExit = True 'exception case
                        ElseIf i = dtCapital.Rows.Count - 1 Then
                            'Last Row
                            If dtCapital(i)("Select") = True Then
                                If Not (dtCapital(i).Item("qTempTrnID") = "N/A") Then
                                    If FendarenServices.CapitalService.DeleteCYDATRAWithdrawal(dtCapital(i).Item("qTempTrnID")) = False Then
                                        MessageBox.Show("Failed to delete from server." & " qTempTrnID = " & dtCapital(i)("qTempTrnID"), "Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If
                                End If
                                dtCapital.Rows.RemoveAt(i)
                            End If
                            drExit = True
                        End If
                    Loop
                End If
            End If
        Catch ex As Exception
            ShowWaitForm(False)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Only the Status column is recoloured. Unknown statuses get white so a reused appearance does
    ''' not carry over.
    ''' </summary>
    Private Sub gvCapital_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvCapital.RowCellStyle
        If e.Column.FieldName = "Status" Then
            If e.CellValue = "Pending" Then
                e.Appearance.BackColor = Color.Aqua
            ElseIf e.CellValue = "Stock Sold Off" Then
                e.Appearance.BackColor = Color.SpringGreen
            ElseIf e.CellValue = "Failed" Then
                e.Appearance.BackColor = Color.Red
            Else
                e.Appearance.BackColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' NAV is reset to 0 and the rate to 1 first, so a cleared or refused fund never keeps the
    ''' previous fund's figures.
    ''' </summary>
    Private Sub cmbFundCode_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFundCode.EditValueChanged
        Try
            lcNAV.Text = ""
            LastNav = 0
            lcExchgRate.Text = ""
            LastExchgRate = 1

            If cmbFundCode.Text <> "" Then
                ' A WithdrawalFlag of "0" allows the fund. Any other value is treated as a fund
                ' already fully withdrawn, and the combo is cleared.
                If FendarenServices.UtilityService.GetDesc("WithdrawalFlag", "aaDORDAVIOFundCalsavo", "qFundCode", cmbFundCode.Text, "") = "0" Then

                    txtFundName.Text = FendarenServices.UtilityService.GetDesc("FundDesc", "aaDORDAVIOFundCalsavo", "qFundCode", cmbFundCode.Text, "")


                    ' NAV and rate are only loaded when the second type option is selected.
                    If rgType.SelectedIndex = 1 Then

                        Dim dtNavBefore As PelnoVik.RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1))
                        '// search the latest value to replace  
                        Dim dtNavLatest As PelnoVik.RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, 0))
                        ' The NAV for GetWeekDay offset 0 takes priority, and the offset −1 date
                        ' is the fallback. If neither exists, LastNav stays 0.
                        If dtNavLatest.Rows.Count > 0 Then
                            LastNav = CType(dtNavLatest(0).NAV, Double)
                        ElseIf dtNavBefore.Rows.Count > 0 Then
                            LastNav = CType(dtNavBefore(0).NAV, Double)
                        End If

                        lcNAV.Text = "Last NAV (USD) : " & LastNav.ToString

                        ' The USD→MYR BuyRate is looked up on the offset −1 date formatted as
                        ' dd-MMM-yyyy. An empty result cannot convert to Decimal in VB, so it
                        ' throws and is handled by the exception policy.
                        LastExchgRate = CDbl(CType(FendarenServices.UtilityService.GetDesc("BuyRate", "aaDORDAVIOCurrencyRateCalsavo", "CurrencyDate", FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1).ToString("dd-MMM-yyyy"), " and qCommodityCurrID = 'USD' and qPriceCurrID = 'MYR'"), Decimal))
                        lcExchgRate.Text = "Last Rate (USD/MYR) : " & LastExchgRate.ToString

                    End If

                Else
                    MessageBox.Show(cmbFundCode.Text & " already FULL Withdrawal before.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    cmbFundCode.SetMyValue("")
                    cmbFundCode.Text = ""
                End If

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
