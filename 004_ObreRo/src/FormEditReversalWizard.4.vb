Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Resources
Imports System.ComponentModel
Imports ObreRo.MainMdl
Imports PelnoVik
Imports DevExpress.Spreadsheet
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormEditReversalWizard
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub gvRelatedTrnEdit_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvRelatedTrnEdit.CellValueChanged
        Try
            Dim dtCALSAVOBond As New RS_CALSAVOBond.dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable
            Dim BndYield As Double = 0
            Dim gv As GridView = gvRelatedTrnEdit

            ' Only the first bond row for the focused stock code is used. If no row comes back,
            ' dtCALSAVOBond(0) throws, and the error goes to PresentationPolicy.
            dtCALSAVOBond = FendarenServices.CALSAVOBondService.GetBndSecuritysByStockCodeView(gvRelatedTrnEdit.GetFocusedRowCellValue("qStockCode"))
            Select Case e.Column.FieldName
                Case "LCD", "NCD", "ValueDate"
                    ' The service result is scaled by UnitFaceValue / 100 and rounded to 2 places.
                    ' For example, 2.5 with a face value of 1,000,000 gives 25000.00. The row's
                    ' ValueDate, LCD and NCD feed the calculation, so all three must hold dates.
                    gv.SetFocusedRowCellValue(gccAccInt, Math.Round(FendarenServices.WelneRioService.GetBndAccrInterest(gv.GetFocusedRowCellValue("ValueDate"), gv.GetFocusedRowCellValue("LCD"), gv.GetFocusedRowCellValue("NCD"), dtCALSAVOBond(0).Coupon, dtCALSAVOBond(0).Frequency, dtCALSAVOBond(0).ExcelBasis, 0, 0, dtCALSAVOBond(0).MaturityDate, FendarenCommonLib.ClassCommonLib.ConvertStrToDate("1-Jan-1999"), dtCALSAVOBond(0).IssueDate) * gv.GetFocusedRowCellValue("UnitFaceValue") / 100, 2))
                Case "TranPrice", "Yield", "UnitFaceValue"
                    If e.Column.FieldName = "TranPrice" Then
                        ' A Term of 0 takes the discount yield. Any other term takes the coupon
                        ' yield.
                        If dtCALSAVOBond(0).Term = 0 Then
                            BndYield = FendarenServices.WelneRioService.GetShortTermBndYield(gv.GetFocusedRowCellValue("ValueDate"), dtCALSAVOBond(0).MaturityDate, dtCALSAVOBond(0).ExcelBasis, gv.GetFocusedRowCellValue("TranPrice"))
                        Else
                            ' Frequencies above 4 are passed as 2, so 12 becomes 2. Frequencies
                            ' from 1 to 4 pass unchanged.
                            BndYield = FendarenServices.WelneRioService.GetBondYield(gv.GetFocusedRowCellValue("ValueDate"), dtCALSAVOBond(0).MaturityDate, IIf(dtCALSAVOBond(0).Frequency > 4, 2, dtCALSAVOBond(0).Frequency), dtCALSAVOBond(0).ExcelBasis, dtCALSAVOBond(0).Coupon, gv.GetFocusedRowCellValue("TranPrice"), True)
                        End If
                        gv.SetFocusedRowCellValue(gccYield, Math.Round(BndYield, 8))
                    End If
                    ' Cost is face times price over 100. For example, 500,000 at 98.5 gives
                    ' 492500.00.
                    gv.SetFocusedRowCellValue(gccCostSC, Math.Round((gv.GetFocusedRowCellValue("UnitFaceValue") * gv.GetFocusedRowCellValue("TranPrice")) / 100, 2))
                    ' This reads the CostSC just written above, so the cost line must stay before
                    ' this one.
                    gv.SetFocusedRowCellValue(gccProceed, Math.Round(gv.GetFocusedRowCellValue("CostSC") + gv.GetFocusedRowCellValue("TranPreAcq"), 2))
                Case "AccrInt"
                    ' Proceeds here are rebuilt from price and face plus AccrInt, not from CostSC
                    ' and TranPreAcq.
                    gv.SetFocusedRowCellValue(gccProceed, Math.Round(((gv.GetFocusedRowCellValue("TranPrice") * gv.GetFocusedRowCellValue("UnitFaceValue")) / 100) + gv.GetFocusedRowCellValue("AccrInt"), 2))
                Case "VAT"
                    ' VAT is added on top of cost and TranPreAcq.
                    gv.SetFocusedRowCellValue(gccProceed, Math.Round(gv.GetFocusedRowCellValue("CostSC") + gv.GetFocusedRowCellValue("TranPreAcq") + gv.GetFocusedRowCellValue("VAT"), 2))
            End Select
            gv = Nothing
        Catch ex As Exception
            ' Rethrows only when PresentationPolicy asks for it. Otherwise the handled error ends
            ' here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub gvRelatedTrnEdit_HiddenEditor(sender As Object, e As EventArgs) Handles gvRelatedTrnEdit.HiddenEditor

    End Sub
    Private Sub gvRelatedTrnEdit_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvRelatedTrnEdit.RowStyle
        Try
            Dim bCheck As Boolean
            bCheck = gvRelatedTrnEdit.GetRowCellValue(e.RowHandle, "Selection")

            If Not IsNothing(gvRelatedTrnEdit.GetRowCellValue(e.RowHandle, "qTrnCode")) Then
                If gvRelatedTrnEdit.GetRowCellValue(e.RowHandle, "qTrnCode").ToString.EndsWith("I") Or gvRelatedTrnEdit.GetRowCellValue(e.RowHandle, "qTrnCode").ToString.EndsWith("M") Then
                    e.Appearance.BackColor = Color.LightGray
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub gvRelatedTrnEdit_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvRelatedTrnEdit.ShowingEditor
        Try
            ' Editing happens only when sSelection starts with "E". Every other mode cancels all
            ' editors, and sSelection must be set before any editor opens.
            If sSelection.StartsWith("E") Then
                Dim gv_selectTrn As GridView = CType(sender, GridView)
                Dim sqTrnCode As String

                sqTrnCode = gv_selectTrn.GetRowCellValue(gv_selectTrn.FocusedRowHandle, "qTrnCode").ToString
                Dim bCheck As Boolean

                ' Columns other than the checkbox open only on ticked rows. The checkbox itself
                ' stays editable so a row can be ticked.
                If gv_selectTrn.FocusedColumn IsNot colSelect Then
                    bCheck = gv_selectTrn.GetRowCellValue(gv_selectTrn.FocusedRowHandle, "Selection")
                    e.Cancel = Not bCheck
                End If

                ' QM ends in M but leaves before the I/M rule, so it keeps only the selection
                ' check above.
                If sqTrnCode = "QM" Then
                    Exit Sub
                Else
                    ' The message appears on every attempt to open an editor on such a row.
                    If sqTrnCode.EndsWith("I") Or sqTrnCode.EndsWith("M") Then
                        e.Cancel = True
                        MsgBox(MYLanguage.Str_EditDisallowed, MsgBoxStyle.Information, MYLanguage.Str_ActionDeny)
                    End If
                End If
            Else
                e.Cancel = True
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub LoadCmbCtrl(v_ObjCtrl As LookUpEdit, Optional v_skey As String = Nothing)
        Dim ctrlProperties = v_ObjCtrl.Properties
        Dim sFieldKey As String
        Dim sFieldName As String
        Dim sFieldWidth As String
        Dim dtDORDAVIOFund As New RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
        Try
            Select Case v_ObjCtrl.Name
                Case "CmbStep3Fund"
                    QuickCMBLoad("FUNDSDF", v_ObjCtrl, v_skey, Nothing, Nothing, Nothing, Nothing, 0, 1)
                Case "CmbStep3Stock"
                    sFieldKey = "qStockCode|StockName"
                    sFieldName = "Stock Code|Stock Name"
                    sFieldWidth = "100|250"
                    ' The product is placed inside the filter text, so its quotes are doubled.
                    ' CmbProduct must hold a value, or ToString fails.
                    dtDORDAVIOFund = FendarenServices.UtilityService.GetLookUpData(sFieldKey, "aaDORDAVIOSecurityCalsavo", v_skey, "qproductType = '" & CmbProduct.EditValue.ToString.Replace("'", "''") & "'", Nothing, Nothing)
                    SetCMB(v_ObjCtrl, dtDORDAVIOFund, sFieldKey, sFieldName, sFieldWidth, 0, 0)
                Case "cmbTrnMode"
                    sFieldKey = "qTrnCode|TrnDesc"
                    sFieldName = "Transaction Code| Description"
                    sFieldWidth = "100|250"
                    ' BQ is always left out of the transaction list.
                    dtDORDAVIOFund = FendarenServices.UtilityService.GetLookUpData(sFieldKey, "aaDORDAVIOTransactionCALSAVO", v_skey, " qProductType='" & CmbProduct.EditValue.ToString.Replace("'", "''") & "' AND qTrnCode <> 'BQ'", Nothing, Nothing)
                    SetCMB(v_ObjCtrl, dtDORDAVIOFund, sFieldKey, sFieldName, sFieldWidth, 0, 0)

            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub comboControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                ' The list is reloaded with no search key each time the drop-down button is
                ' pressed, before the popup opens.
                LoadCmbCtrl(sender)
                sender.showpopup()
            End If

            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' The ellipsis button clears the value.
                sender.editvalue = ""
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub comboControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Typed text becomes the search key, and the list is refetched with it.
            If sender.text <> Nothing Then
                LoadCmbCtrl(sender, sender.text)
                sender.showpopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub EnableCtl(ByVal v_arObjLock() As Object, ByVal v_arObjUnlock() As Object)
        'Lock control
        Try

            ' Elements are late-bound, so each one must expose Enabled.
            If Not IsNothing(v_arObjLock) Then
                For Each objLock In v_arObjLock
                    objLock.enabled = False
                Next
                ' The stored arrays are replaced only when a non-null array is passed in.
                arObjLock_All = v_arObjLock
            End If

            If Not IsNothing(v_arObjUnlock) Then
                ' Unlocking runs after locking, so an object in both arrays ends up enabled.
                For Each objUnLock In v_arObjUnlock
                    objUnLock.enabled = True
                Next
                arObjUnlock_All = v_arObjUnlock
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub ObjVisibility(ByVal v_arObjVisible() As Object, ByVal v_arObjInvisible() As Object)
        '-- hide button/control
        Try

            If Not IsNothing(v_arObjInvisible) Then
                For Each objHide In v_arObjInvisible
                    objHide.visible = False
                Next
            End If

            ' Showing runs after hiding, so an object in both arrays ends up visible.
            If Not IsNothing(v_arObjVisible) Then
                For Each objview In v_arObjVisible
                    objview.visible = True
                Next

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub GroupAppearance(ByVal v_bCheck As Boolean, ByVal v_sTrncode As String, ByVal v_sMstTrnID As String)
    End Sub

    Private Sub gvRelatedTrnEdit_ShownEditor(sender As Object, e As EventArgs) Handles gvRelatedTrnEdit.ShownEditor


    End Sub

    Private Sub PgRelatedTrn_Validating(sender As Object, e As CancelEventArgs) Handles PgRelatedTrn.Validating

    End Sub

    Private Sub gvRelatedTrnEdit_ValidatingEditor(ByVal sender As Object, ByVal e As Controls.BaseContainerValidateEditorEventArgs) Handles gvRelatedTrnEdit.ValidatingEditor
        Try
            Dim view As ColumnView = CType(sender, ColumnView)
            Dim col_LCD As GridColumn = view.Columns("LCD")
            Dim col_NCD As GridColumn = view.Columns("NCD")

            Dim row As DataRow = view.GetFocusedDataRow()

            If view.FocusedColumn Is col_LCD Then
                ' The bounds are inclusive and come from the row's LCDMin and LCDMax columns, not
                ' from a fixed day count.
                If (e.Value > row("LCDMax")) Or (e.Value < row("LCDMin")) Then
                    e.Valid = False
                    e.ErrorText = "LCD cannot be changed more or less than 30 days"
                Else
                    e.Valid = True
                End If
            End If

            If view.FocusedColumn Is col_NCD Then
                ' NCD follows the same rule against NCDMin and NCDMax.
                If (e.Value > row("NCDMax")) Or (e.Value < row("NCDMin")) Then
                    e.Valid = False
                    e.ErrorText = "NCD cannot be changed more or less than 30 days"
                Else
                    e.Valid = True
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
