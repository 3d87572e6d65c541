' Drives the unit pricing grid's actions. Double-clicking a fund opens its pricing record, and
' buttons close or re-open funds, open the unit input and payment dialogs, and colour negative
' figures red. Close and re-open both branch on the pricing mode combo. Indexes 4 to 7 work from
' rows selected in gvMultiClass; any other index works from rows ticked in the chkSelect column of
' BandedGridView1. Chosen fund codes and valuation dates are joined into delimited strings for the
' service calls, with the wait form shown around each call. After a close or a confirmed re-open,
' FillGrid reloads the grid for the pricing date.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports PelnoVik
Imports FendarenControls


Imports System.Drawing.Printing
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.Spreadsheet

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraLayout
Imports DevExpress.Utils.Drawing

Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes


Partial Public Class UcRUPProcUnitPricing
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Opens the pricing record of the focused fund, passing its code, its valuation date and its
    ''' last valuation date.
    ''' </summary>
    Private Sub GridMain_DoubleClick(sender As Object, e As EventArgs) Handles GridMain.DoubleClick
        Dim strFundCode As String
        Dim datValDate As Date
        Dim datLastValDate As Date

        ' A double-click in the tick column only toggles selection, so it must not also open the
        ' dialog.
        If View.FocusedColumn.Name = "chkSelect" Then Exit Sub

        ' A DBNull valuation date means the row has nothing to price, so the code stops here
        ' before it reads the fund code.
        If IsDBNull(View.GetFocusedRowCellValue("qValDate")) Then

            MsgBox("No Record to Display, either the fund is not generated or is not due for Unit Pricing", MsgBoxStyle.Information, "No Record to Display")

            Exit Sub
        End If
        If View.GetFocusedRowCellValue("qFundCode") Is Nothing Then
            MsgBox("No fund selected", MsgBoxStyle.Information, "No Record to Display")
            Exit Sub
        Else

            strFundCode = View.GetFocusedRowCellValue("qFundCode")
            datValDate = View.GetFocusedRowCellValue("qValDate")
            ' When LastValDate is DBNull the valuation date is used in its place, so the date
            ' passed as the last date is never DBNull.
            datLastValDate = If(IsDBNull(View.GetFocusedRowCellValue("LastValDate")), datValDate, View.GetFocusedRowCellValue("LastValDate"))

            ' .Date drops any time part from both dates passed to the dialog. A fund with no last
            ' valuation date passes its valuation date twice, so the dialog shows that one row.
            Dim FormUnitPricingRec As New FormUnitPricingRec(strFundCode, datValDate.Date, datLastValDate.Date)
            FormUnitPricingRec.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Closes the chosen funds for the pricing date. The close outcomes are written into the
    ''' success and fail memo boxes, and then the grid is reloaded.
    ''' </summary>
    Private Sub BtnCloseFund_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCloseFund.Click
        Dim strCloseSuccess As String = ""
        Dim strMultiFundToBeClose As String = ""
        Dim strMultiFundValDateToBeClose As String = ""
        Dim i As Integer
        Dim MsgBoxArray() As String
        Dim strFundGroupToBeClose As String = ""
        Dim strFundGroupValDateToBeClose As String = ""
        Dim strFundGroupRowHandles As String = ""
        Dim strMultiFundRowHandles As String = ""


        Try
            Dim I_PricingMode As Integer = cboPricingMode.SelectedIndex
            Select Case I_PricingMode
                Case 4, 5, 6, 7

                    'gridview sortby attribute
                    Me.gvMultiClass.ClearSorting()
                    ' The sort is set before any row handles are read, because the handles in a
                    ' grid view follow its current sort order.
                    Me.gvMultiClass.Columns("UPMultiClassType").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

                    'gridview selected row
                    Dim strRowHandlesList() As Integer = Me.gvMultiClass.GetSelectedRows

                    ' Only selected group rows add anything; a selected data row that is not a
                    ' group row is skipped. Within a group, fund codes, dates and child row
                    ' handles are joined with commas, and groups are joined with "|". For example,
                    ' a group holding handles 3 and 4 and a group holding handle 7 give "3,4|7".
                    For IRow = 0 To strRowHandlesList.Count - 1
                        If Me.gvMultiClass.IsGroupRow(strRowHandlesList(IRow)) = True Then
                            ' These three strings are cleared for each group, so children of one
                            ' group never run into the next group.
                            strFundGroupToBeClose = ""
                            strFundGroupRowHandles = ""
                            strFundGroupValDateToBeClose = ""

                            For IChildRow = 0 To Me.gvMultiClass.GetChildRowCount(strRowHandlesList(IRow)) - 1
                                Dim ChildRowHandle As Integer = Me.gvMultiClass.GetChildRowHandle((strRowHandlesList(IRow)), IChildRow)
                                ' The first child starts the lists without a leading comma, and
                                ' each later child adds a comma before its value.
                                If Trim(strFundGroupToBeClose) = "" Then
                                    strFundGroupToBeClose = Me.gvMultiClass.GetRowCellValue(ChildRowHandle, "qFundCode").ToString
                                    ' Every date is sent as text in "d-MMM-yyyy" form, so the
                                    ' three lists stay in step position by position.
                                    strFundGroupValDateToBeClose = Format((Me.gvMultiClass.GetRowCellValue(ChildRowHandle, "qValDate")), "d-MMM-yyyy")
                                    strFundGroupRowHandles = ChildRowHandle.ToString
                                Else
                                    strFundGroupToBeClose = strFundGroupToBeClose & "," & Me.gvMultiClass.GetRowCellValue(ChildRowHandle, "qFundCode").ToString
                                    strFundGroupValDateToBeClose = strFundGroupValDateToBeClose & "," & Format((Me.gvMultiClass.GetRowCellValue(ChildRowHandle, "qValDate")), "d-MMM-yyyy")
                                    strFundGroupRowHandles = strFundGroupRowHandles & "," & ChildRowHandle.ToString

                                End If
                            Next

                            ' The same first-or-rest pattern as above, here at group level with
                            ' "|" as the separator.
                            If Trim(strMultiFundToBeClose) = "" Then
                                strMultiFundToBeClose = strFundGroupToBeClose
                                strMultiFundValDateToBeClose = strFundGroupValDateToBeClose
                                strMultiFundRowHandles = strFundGroupRowHandles
                            Else
                                strMultiFundToBeClose = strMultiFundToBeClose & "|" & strFundGroupToBeClose
                                strMultiFundValDateToBeClose = strMultiFundValDateToBeClose & "|" & strFundGroupValDateToBeClose
                                strMultiFundRowHandles = strMultiFundRowHandles & "|" & strFundGroupRowHandles

                            End If

                        End If
                    Next

                    ShowWaitForm(True)
                    SetWaitFormText("Unit Pricing - Close Fund", "Closing Funds.")
                    'Close Multiclass
                    FendarenServices.ProcessingService.CloseUnitPricing(strMultiFundValDateToBeClose, strMultiFundToBeClose, True, strMultiFundRowHandles, DateEditPricingDate.DateTime, True, strCloseSuccess)
                    ' On success the wait form is closed here. If the service throws, the Catch
                    ' block closes it instead.
                    ShowWaitForm(False)


                    ' The outcome string is split on commas. A piece containing "Fund Closed" goes
                    ' to the success memo and any other piece goes to the fail memo, each stamped
                    ' with the current time and placed above earlier text so the newest entry
                    ' shows first.
                    If Len(strCloseSuccess) <> 0 Then

                        MsgBoxArray = strCloseSuccess.Split(",")
                        For iMsg = 0 To MsgBoxArray.Length - 1
                            If MsgBoxArray(iMsg).Contains("Fund Closed") Then
                                MemoEditSuccess.ForeColor = Color.Blue
                                MemoEditSuccess.Text = Date.Now & ":" & MsgBoxArray(iMsg) & vbCrLf & MemoEditSuccess.Text
                            Else
                                MemoEditFail.ForeColor = Color.Blue
                                MemoEditFail.Text = Date.Now & ":" & MsgBoxArray(iMsg) & vbCrLf & MemoEditFail.Text
                            End If
                        Next

                    End If

                ' For the other modes there are no groups. Every ticked row joins one
                ' comma-separated list, and the call passes False where the multi-class branch
                ' passes True.
                Case Else
                    ' Row handles 0 to RowCount - 1 cover the rows as the view currently shows
                    ' them, in its filter and sort order.
                    For i = 0 To BandedGridView1.RowCount - 1
                        If BandedGridView1.GetRowCellValue(i, "chkSelect") Then
                            If Trim(strMultiFundToBeClose) = "" Then
                                strMultiFundToBeClose = BandedGridView1.GetRowCellValue(i, "qFundCode").ToString
                                strMultiFundValDateToBeClose = Format((BandedGridView1.GetRowCellValue(i, "qValDate")), "d-MMM-yyyy")
                                strMultiFundRowHandles = i.ToString
                            Else
                                strMultiFundToBeClose = strMultiFundToBeClose & "," & BandedGridView1.GetRowCellValue(i, "qFundCode").ToString
                                strMultiFundValDateToBeClose = strMultiFundValDateToBeClose & "," & Format((BandedGridView1.GetRowCellValue(i, "qValDate")), "d-MMM-yyyy")
                                strMultiFundRowHandles = strMultiFundRowHandles & "," & i.ToString

                            End If
                        End If
                    Next

                    ShowWaitForm(True)
                    SetWaitFormText("Unit Pricing - Close Fund", "Closing Funds.")
                    ' The same call as in the multi-class branch, with False in the sixth argument
                    ' and comma-only lists.
                    FendarenServices.ProcessingService.CloseUnitPricing(strMultiFundValDateToBeClose, strMultiFundToBeClose, True, strMultiFundRowHandles, DateEditPricingDate.DateTime, False, strCloseSuccess)
                    ShowWaitForm(False)


                    If Len(strCloseSuccess) <> 0 Then

                        MsgBoxArray = strCloseSuccess.Split(",")
                        For iMsg = 0 To MsgBoxArray.Length - 1
                            If MsgBoxArray(iMsg).Contains("Fund Closed") Then
                                MemoEditSuccess.ForeColor = Color.Blue
                                MemoEditSuccess.Text = Date.Now & ":" & MsgBoxArray(iMsg) & vbCrLf & MemoEditSuccess.Text
                            Else
                                MemoEditFail.ForeColor = Color.Blue
                                MemoEditFail.Text = Date.Now & ":" & MsgBoxArray(iMsg) & vbCrLf & MemoEditFail.Text
                            End If
                        Next

                    End If

            End Select

            ' The done message and the reload run even when no row was selected.
            MessageBox.Show("Process Done.", MYLanguage.Str_Done, MessageBoxButtons.OK, MessageBoxIcon.Information)


            FillGrid(DateEditPricingDate.DateTime)
        Catch ex As Exception
            ' An error whose message contains "UNABLE TO GET", in any letter case, is shown as a
            ' stop message. Any other error goes to the Enterprise Library "PresentationPolicy",
            ' and the error is re-thrown when the policy returns True.
            If ex.Message.ToUpper.Contains("UNABLE TO GET") Then
                MessageBox.Show(ex.Message, MYLanguage.Str_Stop, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

            ' This runs only when the error was not re-thrown, so the wait form is not left open
            ' after an error that was handled.
            ShowWaitForm(False)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new Excel instance through Office interop and opens a checking workbook in it. Any
    ''' error, including a missing file, is shown in a message box.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
        Try
            Dim tmpApp As New Microsoft.Office.Interop.Excel.Application
            ' The workbook is opened from FendarenExcel under the application's startup folder.
            ' Excel is made visible only after the open succeeds.
            tmpApp.Workbooks.Open(Application.StartupPath & "\FendarenExcel" & "\Unit Price CheckNewTB.xlsx")

            tmpApp.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the value of UnitPricingService.UPSeniorManager in a message box. Errors go through
    ''' the presentation exception policy.
    ''' </summary>
    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs)
        Try

            MsgBox(FendarenServices.UnitPricingService.UPSeniorManager)
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Releases a COM reference held by the caller. Setting obj to Nothing clears only this ByVal
    ''' copy; the caller's variable keeps its reference. GC.Collect runs in Finally, so it runs
    ''' whether or not the release succeeds.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Re-opens closed funds. With a fund group chosen, it builds the list of funds to re-open,
    ''' asks for confirmation and calls the service. With no group chosen, it hands over to
    ''' FormReOpenMultiFund.
    ''' </summary>
    Private Sub btnReOpenUP_Click(sender As Object, e As EventArgs) Handles btnReOpenUP.Click
        Dim strReloadMessage As String
        Try
            Dim i As Integer
            Dim strFundCodeToBeReOpen As String = ""
            Dim strValDateToBeReOpen As String = ""
            Dim strMessage As String = ""
            Dim intIndexRowHandle As Integer
            Dim datValDate_V1 As String
            Dim tblResult As DataTable
            Dim datValDate_V2 As String


            ' The permission check comes first, so a user without the "BtnReOpenUP" item gets no
            ' further than this message.
            If Not FendarenServices.SettingService.GetUserItemPermission(SecurityManager.CurrentUser.U_ID, "BtnReOpenUP") Then
                MsgBox("Insufficient Rights To Re-Open", MsgBoxStyle.Exclamation, "Re-Open Unit Pricing")
                Exit Sub
            End If

            If Me.CmbFundGrp.Text <> "" Then
                Dim I_PricingMode As Integer = cboPricingMode.SelectedIndex
                Select Case I_PricingMode
                    Case 4, 5, 6, 7

                        'gridview selected row
                        Dim strRowHandlesList() As Integer = Me.gvMultiClass.GetSelectedRows

                        For ISelected = 0 To strRowHandlesList.Count - 1
                            ' Only handles from zero up are taken, which skips group rows because
                            ' their handles are negative. The first handle that qualifies sets the
                            ' base date; if none qualifies, handle 0 is used.
                            If CInt(strRowHandlesList(ISelected).ToString) >= 0 Then
                                intIndexRowHandle = CInt(strRowHandlesList(ISelected).ToString)
                                Exit For
                            End If
                        Next

                        ' This row's valuation date is the base date. Closed rows on that date or
                        ' later are re-opened, so a later valuation is not left closed after an
                        ' earlier one is re-opened.
                        datValDate_V1 = Format(gvMultiClass.GetRowCellValue(intIndexRowHandle, "qValDate"), "dd-MMM-yyyy")

                        tblResult = New DataTable
                        tblResult = TryCast(Me.GridMain.DataSource, DataTable)

                        Dim dv As New DataView(tblResult)
                        ' The sort works on a copy that is ordered by date and then by fund code.
                        ' The loop below walks this copy, not the view.
                        dv.Sort = "qValDate asc,qFundCode asc"
                        tblResult = dv.ToTable

                        strMessage = ""

                        For row = 0 To tblResult.Rows.Count - 1
                            datValDate_V2 = Format(tblResult.Rows(row).Item("qValDate"), "dd-MMM-yyyy")

                            ' Both sides are formatted to the day before being compared, so time
                            ' parts are ignored. For example, with a base date D, a closed row
                            ' dated the day after D is taken and a closed row dated the day before
                            ' D is not. Rows whose CloseFlag is not "T" are never taken.
                            If CDate(Format(tblResult.Rows(row).Item("qValDate"), "dd-MMM-yyyy")) > CDate(datValDate_V1) And tblResult.Rows(row).Item("CloseFlag") = "T" Then
                                'ReOpenfund
                                gvMultiClass.SelectRow(row)
                                strFundCodeToBeReOpen = strFundCodeToBeReOpen & "," & tblResult.Rows(row).Item("qFundCode").ToString
                                strValDateToBeReOpen = strValDateToBeReOpen & "," & Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy")
                                strMessage = strMessage & vbCrLf & tblResult.Rows(row).Item("qFundCode").ToString & " (" & Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy") & ")"
                            ElseIf CDate(Format(tblResult.Rows(row).Item("qValDate"), "dd-MMM-yyyy")) = CDate(datValDate_V1) And tblResult.Rows(row).Item("CloseFlag") = "T" Then
                                If Trim(strFundCodeToBeReOpen) = "" Then
                                    strFundCodeToBeReOpen = tblResult.Rows(row).Item("qFundCode").ToString
                                    strValDateToBeReOpen = Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy")
                                    strMessage = strFundCodeToBeReOpen & " (" & Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy") & ")"
                                Else
                                    strFundCodeToBeReOpen = strFundCodeToBeReOpen & "," & tblResult.Rows(row).Item("qFundCode").ToString
                                    strValDateToBeReOpen = strValDateToBeReOpen & "," & Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy")
                                    strMessage = strMessage & vbCrLf & tblResult.Rows(row).Item("qFundCode").ToString & " (" & Format(tblResult.Rows(row).Item("qValDate"), "d-MMM-yyyy") & ")"
                                End If
                            End If
                        Next

                    ' For the other modes, ticking a row first extends the ticks to every later
                    ' closed row, and then the ticked rows are collected.
                    Case Else
                        For i = 0 To BandedGridView1.RowCount - 1
                            If Me.BandedGridView1.GetRowCellValue(i, "chkSelect") Then
                                Dim tblResult_v1 As New DataTable
                                Dim intLoopRow_v1 As Integer = Me.BandedGridView1.RowCount - 1
                                tblResult_v1 = TryCast(Me.GridMain.DataSource, DataTable)
                                ' From a ticked row onward, each later data-table row with
                                ' CloseFlag "T" is ticked too, up to the last row. The outer loop's
                                ' i is advanced with it, so a ticked last row has no later row.
                                While i < intLoopRow_v1
                                    i = i + 1
                                    If tblResult_v1.Rows(i).Item("CloseFlag") = "T" Then
                                        tblResult_v1.Rows(i).Item("chkSelect") = True
                                    End If
                                End While

                                ' The table is bound to the grid again and refreshed, so the
                                ' second pass below reads the new ticks through the view.
                                Me.GridMain.DataSource = tblResult_v1
                                Me.GridMain.RefreshDataSource()
                            End If
                        Next

                        ' Collects every ticked row into comma lists using the first-or-rest
                        ' pattern. The message lists each fund with its date on its own line.
                        For i = 0 To BandedGridView1.RowCount - 1
                            If Me.BandedGridView1.GetRowCellValue(i, "chkSelect") Then
                                If Trim(strFundCodeToBeReOpen) = "" Then
                                    strFundCodeToBeReOpen = Me.BandedGridView1.GetRowCellValue(i, "qFundCode").ToString
                                    strValDateToBeReOpen = Format(Me.BandedGridView1.GetRowCellValue(i, "qValDate"), "d-MMM-yyyy")
                                    strMessage = strFundCodeToBeReOpen & " (" & Format(Me.BandedGridView1.GetRowCellValue(i, "qValDate"), "d-MMM-yyyy") & ")"
                                Else
                                    strFundCodeToBeReOpen = strFundCodeToBeReOpen & "," & Me.BandedGridView1.GetRowCellValue(i, "qFundCode").ToString
                                    strValDateToBeReOpen = strValDateToBeReOpen & "," & Format(Me.BandedGridView1.GetRowCellValue(i, "qValDate"), "d-MMM-yyyy")
                                    strMessage = strMessage & vbCrLf & Me.BandedGridView1.GetRowCellValue(i, "qFundCode").ToString & " (" & Format(Me.BandedGridView1.GetRowCellValue(i, "qValDate"), "d-MMM-yyyy") & ")"
                                End If
                            End If
                        Next

                End Select
            Else

                ' With no fund group chosen, selection is left to FormReOpenMultiFund. It gets "0"
                ' for the multi-class modes 4 to 7 and "1" for the others, because the Integer is
                ' converted to String on assignment.
                Dim frm As New FormReOpenMultiFund
                Dim pricingmode As String
                Dim I_PricingMode As Integer = cboPricingMode.SelectedIndex
                Select Case I_PricingMode
                    Case 4, 5, 6, 7
                        pricingmode = 0
                    Case Else
                        pricingmode = 1
                End Select

                ' reload is called before ShowDialog, so the form is filled for the pricing date
                ' before it is shown.
                strReloadMessage = frm.reload(pricingmode, DateEditPricingDate.EditValue, strReloadMessage)

                frm.ShowDialog()

                ' Leaving here means the confirmation and the service call below run only when a
                ' fund group is chosen.
                Exit Sub
            End If

            ' Nothing is re-opened unless the user answers Yes to the list of funds and dates.
            ' Answering No leaves the grid as it is, including any ticks added above.
            If MsgBox("Confirm Re-Open? " & vbCrLf & strMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Dim strMsgReOpen As String = ""

                ShowWaitForm(True)
                SetWaitFormText("Unit Pricing - Re-Open Fund", "Reopening Fund(s).")
                FendarenServices.UnitPricingService.ReOpenUnitPricing(strValDateToBeReOpen, strFundCodeToBeReOpen, strMsgReOpen)
                ShowWaitForm(False)

                ' The grid is reloaded before the service's message is shown, so the user sees the
                ' new state behind the message box.
                FillGrid(DateEditPricingDate.DateTime)
                MsgBox("Re-Open" & vbCrLf & strMsgReOpen)

            End If

        Catch ex As Exception

            ' This catch closes the wait form and shows the error directly, without passing it to
            ' the exception policy.
            ShowWaitForm(False)
            MessageBox.Show(ex.Message, MYLanguage.Hdr_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the unit input dialog modally for the pricing date.
    ''' </summary>
    Private Sub btnInput_Click(sender As Object, e As EventArgs) Handles btnInput.Click


        Try
            Dim Alloc As New FormUnitPricingUnitInput(DateEditPricingDate.DateTime)
            Alloc.ShowDialog()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the payment dialog modally for the pricing date.
    ''' </summary>
    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
        Try
            Dim frm As New FormUnitPricingPayment(DateEditPricingDate.DateTime)
            frm.ShowDialog()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Draws negative values in red in six numeric columns. DBNull cells are skipped before CDbl,
    ''' and other columns keep their normal colour.
    ''' </summary>
    Private Sub BandedGridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles BandedGridView1.CustomDrawCell
        Try
            Dim strColName As String

            strColName = e.Column.FieldName

            Select Case strColName
                Case "NAV", "PriceChange", "CheckBS", "CheckTB", "CheckZero", "CheckZeroAll"
                    If Not IsDBNull(e.CellValue) AndAlso CDbl(e.CellValue) < 0 Then
                        e.Appearance.ForeColor = System.Drawing.Color.Red
                    End If
            End Select

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
