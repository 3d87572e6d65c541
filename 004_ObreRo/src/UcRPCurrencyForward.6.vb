' Handles the forward-deal entry grid: which editor each cell gets, how cells and the footer are
' painted, adding and deleting rows with keys, laying out columns, and sending a save down either
' the Excel-upload path or the manual-entry path. The mode flags bNew, bOpen, bWSFlag and bExcel
' are shared state read across these methods and decide which branches run. AddNewGridRow is
' reached only from the Insert key handler and fills every default on the row it adds.
' ArrangeColumnOrder picks one of six column layouts from bWSFlag and the mode flags.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.SearchLookUp
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Swaps in a shared lookup editor for four columns by field name; every other column keeps its
    ''' default editor.
    ''' </summary>
    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit

        If e.Column.FieldName = "qFundCode" Then
            e.RepositoryItem = cmbFundCode
        ElseIf e.Column.FieldName = "qRepresentativeID" Then
            e.RepositoryItem = cmbRepresentative
        ElseIf e.Column.FieldName = "qCPCode" Then
            e.RepositoryItem = cmbCounterParty
        ElseIf e.Column.FieldName = "CurrencyPair" Then
            e.RepositoryItem = cmbCurrencyPair
        End If

    End Sub

    ''' <summary>
    ''' Paints the listed columns with a white background; other columns keep whatever appearance
    ''' the grid gives them.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "SettledAmt" Or e.Column.FieldName = "WSProfit" Or e.Column.FieldName = "Remarks" Or e.Column.FieldName = "ClientRegion" Or e.Column.FieldName = "ClientType" Or e.Column.FieldName = "qMasterID" Or e.Column.FieldName = "qStockCode" Then
            e.Appearance.BackColor = Color.White
        End If
    End Sub

    Private Sub GridView1_CustomDrawFooter(sender As Object, e As RowObjectCustomDrawEventArgs) Handles GridView1.CustomDrawFooter
        ' Fills the footer with a vertical gradient from LightSkyBlue at the top to AliceBlue at
        ' the bottom.
        Dim br As Brush = e.Cache.GetGradientBrush(e.Bounds, Color.LightSkyBlue, Color.AliceBlue, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(br, e.Bounds)
        ControlPaint.DrawBorder3D(e.Graphics, e.Bounds, Border3DStyle.RaisedOuter)
        ' Marks the footer as drawn so the grid skips its default footer painting, which would
        ' cover the gradient and border.
        e.Handled = True
    End Sub

    Private Sub GridControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles GridControl1.KeyUp
        Try
            ' Delete only acts in new mode, and only after the user answers Yes in the
            ' confirmation box.
            If e.KeyCode = Keys.Delete And bNew Then
                If MsgBox(strMsgConfirmDelete, MsgBoxStyle.YesNo, strConfirmDelete) = MsgBoxResult.Yes Then
                    GridView1.DeleteSelectedRows()
                End If
                ' The row total is refreshed even when the user answers No, so it always matches
                ' the grid after a Delete in new mode.
                txtTotalRow.EditValue = GetTotalRow()
            End If

            ' Leaves before the refit at the end, so Insert can only add a row when bOpen and bNew
            ' are both set.
            If e.KeyCode = Keys.Insert And Not bOpen Then Exit Sub

            If e.KeyCode = Keys.Insert And bNew Then
                With GridView1
                    Dim lngLastRowNumber As Integer
                    Dim strFrom As String

                    lngLastRowNumber = .RowCount - 1
                    strFrom = CStr(.GetRowCellValue(lngLastRowNumber, GvFund))

                    ' An empty grid gets its first row at once, with no check on the previous row.
                    If lngLastRowNumber < 0 Then

                        AddNewGridRow()
                        e.Handled = True
                    ' Otherwise a row is added only when the last row has a fund and a non-zero
                    ' face value; for example, a last row with fund "" and face value 5000 adds
                    ' nothing.
                    ElseIf .GetRowCellValue(lngLastRowNumber, GvFund) <> "" And Not .GetRowCellValue(lngLastRowNumber, GvFaceValue) = 0 Then

                        AddNewGridRow()
                        e.Handled = True
                    End If
                End With
            End If
            ' Runs after every key except a blocked Insert, so column widths are refit after each
            ' add or delete.
            GridControl1.ForceInitialize()
            GridView1.BestFitColumns()
        Catch ex As Exception
            ' The exception policy decides whether to rethrow; when it returns False the error is
            ' absorbed and the key press just ends.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' AddNewRow moves focus to the new row, so each SetFocusedRowCellValue below writes to that
    ''' row and not the one the user was on.
    ''' </summary>
    Private Sub AddNewGridRow()
        With GridView1
            .AddNewRow()
            .SetFocusedRowCellValue(GvPCM, "")
            .SetFocusedRowCellValue(GvFund, "")
            ' GvTrnCode is written three times in this method; the last write, "WO", is the value
            ' the row keeps.
            .SetFocusedRowCellValue(GvTrnCode, "")
            .SetFocusedRowCellValue(GvFaceValue, 0)
            .SetFocusedRowCellValue(GvSettledAmt, 0)
            .SetFocusedRowCellValue(GvProfit, 0)
            .SetFocusedRowCellValue(GvRemarks, "")
            .SetFocusedRowCellValue(GvClientRegion, "")
            .SetFocusedRowCellValue(GvClientType, "")
            .SetFocusedRowCellValue(GvInstructionID, "")
            .SetFocusedRowCellValue(GvGrpID, "")
            .SetFocusedRowCellValue(GvCurOrdID, "")
            .SetFocusedRowCellValue(GvClientRefPrice, 0.0)
            .SetFocusedRowCellValue(GvCloseRefPrice, 0.0)
            .SetFocusedRowCellValue(GvMasterID, "")
            .SetFocusedRowCellValue(GvTrnCode, "")
            ' The trade date defaults to dtBoBizDate, and the settle, maturity and fixing dates
            ' all default to dtNextBizDate.
            .SetFocusedRowCellValue(GvTradeDate, dtBoBizDate)
            .SetFocusedRowCellValue(GvSettleDate, dtNextBizDate)
            .SetFocusedRowCellValue(GvMaturityDate, dtNextBizDate)
            .SetFocusedRowCellValue(GvFixingDate, dtNextBizDate)
            .SetFocusedRowCellValue(GvCurrencyPair, "")
            .SetFocusedRowCellValue(GvHedgeCurr, "")
            .SetFocusedRowCellValue(GvSettledCurr, "")
            .SetFocusedRowCellValue(GvStockCode, "")
            .SetFocusedRowCellValue(GvCounterParty, "")
            .SetFocusedRowCellValue(GvForwardPrice, 0.0)
            .SetFocusedRowCellValue(GvTrnCode, "WO")
            .SetFocusedRowCellValue(GvHoldingLeft, 0)
            ' New rows start with Veto set to True and an empty VetoErr message.
            .SetFocusedRowCellValue(GvVeto, True)
            .SetFocusedRowCellValue(GvVetoErr, "")
            .SetFocusedRowCellValue(GvValCode, "")
            .SetFocusedRowCellValue(GvRefNo, "")
        End With
    End Sub

    ''' <summary>
    ''' The layout depends on bWSFlag and the mode; the bNew and bOpen branches are the same, so
    ''' only "new or open" versus "neither" matters.
    ''' </summary>
    Private Sub ArrangeColumnOrder()
        Try
            If bWSFlag = True Then
                ' In new or open mode SettledAmt is hidden and VetoErr is shown as the last
                ' column; with bWSFlag set, that puts VetoErr at index 8.
                If bNew Then
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = False
                        .Columns.Item("VetoErr").Visible = True
                        .Columns.Item("qRepresentativeID").VisibleIndex = 1
                        .Columns.Item("qFundCode").VisibleIndex = 2
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 3
                        .Columns.Item("fRefPrice").VisibleIndex = 4
                        .Columns.Item("Remarks").VisibleIndex = 5
                        .Columns.Item("ClientRegion").VisibleIndex = 6
                        .Columns.Item("ClientType").VisibleIndex = 7
                        .Columns.Item("VetoErr").VisibleIndex = 8
                    End With
                ElseIf bOpen Then
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = False
                        .Columns.Item("VetoErr").Visible = True
                        .Columns.Item("qRepresentativeID").VisibleIndex = 1
                        .Columns.Item("qFundCode").VisibleIndex = 2
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 3
                        .Columns.Item("fRefPrice").VisibleIndex = 4
                        .Columns.Item("Remarks").VisibleIndex = 5
                        .Columns.Item("ClientRegion").VisibleIndex = 6
                        .Columns.Item("ClientType").VisibleIndex = 7
                        .Columns.Item("VetoErr").VisibleIndex = 8
                    End With
                Else
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = True
                        .Columns.Item("VetoErr").Visible = False
                        .Columns.Item("qRepresentativeID").VisibleIndex = 1
                        .Columns.Item("qFundCode").VisibleIndex = 2
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 3
                        .Columns.Item("fRefPrice").VisibleIndex = 4
                        .Columns.Item("SettledAmt").VisibleIndex = 5
                        .Columns.Item("WSProfit").VisibleIndex = 6
                        .Columns.Item("Remarks").VisibleIndex = 7
                        .Columns.Item("ClientRegion").VisibleIndex = 8
                        .Columns.Item("ClientType").VisibleIndex = 9
                    End With
                End If
            Else
                If bNew Then
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = False
                        .Columns.Item("VetoErr").Visible = True
                        ' Indices start at 1; this method never assigns visible index 0.
                        .Columns.Item("qFundCode").VisibleIndex = 1
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 2
                        .Columns.Item("Remarks").VisibleIndex = 3
                        .Columns.Item("VetoErr").VisibleIndex = 4
                    End With
                ElseIf bOpen Then
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = False
                        .Columns.Item("VetoErr").Visible = True
                        .Columns.Item("qFundCode").VisibleIndex = 1
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 2
                        .Columns.Item("Remarks").VisibleIndex = 3
                        .Columns.Item("VetoErr").VisibleIndex = 4
                    End With
                Else
                    With GridView1
                        .Columns.Item("SettledAmt").Visible = True
                        .Columns.Item("VetoErr").Visible = False
                        .Columns.Item("qFundCode").VisibleIndex = 1
                        .Columns.Item("DEV_FaceValue").VisibleIndex = 2
                        .Columns.Item("SettledAmt").VisibleIndex = 3
                        .Columns.Item("Remarks").VisibleIndex = 4
                    End With
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim StrTrnCode As String = ""
            Dim strMsg As String = ""

            ' The Excel path runs three steps in order: entry validation, the holding-left check,
            ' then SaveExcelToFO; a failure in either check shows strMsg and stops before anything
            ' is saved.
            If bExcel = True Then
                If ValidateFWDExcelEntry(strMsg) = False Then
                    MessageBox.Show(strMsg, strMsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' The upload list box is cleared before the holding check, so it is empty even
                ' when that check fails.
                ListBoxExcelUpload.Items.Clear()
                If CheckHoldingLeft(strMsg) = False Then
                    MessageBox.Show(strMsg, strMsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                SaveExcelToFO()
            Else
                ' The manual path needs ValidateControl to pass first; only then does Validation
                ' fill strMsg with the specific problem.
                If ValidateControl() Then
                    If Validation(strMsg) = True Then
                        ListBoxExcelUpload.Items.Clear()
                        ' The transaction code is "WO" when bOpen is set and "WC" otherwise, for
                        ' example "WC" in new mode with bOpen False.
                        If bOpen Then
                            StrTrnCode = "WO"
                        Else
                            StrTrnCode = "WC"
                        End If
                        SaveToFOTable(StrTrnCode)
                        ' After a save, focus goes back to the trade date, ready for the next
                        ' entry.
                        dtpTradeDate.Focus()
                    Else
                        MessageBox.Show(strMsg, MainMdl.MYLanguage.Hdr_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' After a failed Validation, focus moves to the total-amount field.
                        CalcTotalAmt.Focus()
                    End If
                Else
                    MessageBox.Show(strMsgDataValidationFail, strMsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


End Class
