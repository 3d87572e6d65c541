Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Imports PelnoVik.FendarenServices

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Prepares the grid for the Excel import view by switching on the columns the import needs,
    ''' then fixing their left-to-right order. A column name with no match in GridView1 makes its
    ''' assignment fail, and the error goes to the handler below.
    ''' </summary>
    Private Sub SetExcelImportScreen()
        Try
            With GridView1
                .Columns("qTrnCode").Visible = True
                .Columns("TradeDate").Visible = True
                .Columns("SettleDate").Visible = True
                .Columns("MaturityDate").Visible = True
                .Columns("FixingDate").Visible = True
                .Columns("CurrencyPair").Visible = True
                .Columns("HedgeCurrency").Visible = True
                .Columns("SettledCurrency").Visible = True
                .Columns("qStockCode").Visible = True
                .Columns("qCPCode").Visible = True
                .Columns("ForwardPrice").Visible = True
                .Columns("qMasterID").Visible = True
                .Columns("SettledAmt").Visible = True
                .Columns("fRefPrice").Visible = True
                .Columns("CloseRefPrice").Visible = True
                .Columns("VetoErr").Visible = True
                .Columns("ValCode").Visible = True
                .Columns("ReferenceNo").Visible = True

                'Set visible
                .Columns("qTrnCode").VisibleIndex = 1
                ' The order of this block sets the display order. Positions run from 1 to 21 in
                ' steps of one, so each listed column gets its own place.
                .Columns("TradeDate").VisibleIndex = 2
                .Columns("SettleDate").VisibleIndex = 3
                .Columns("MaturityDate").VisibleIndex = 4
                .Columns("FixingDate").VisibleIndex = 5
                .Columns("qCPCode").VisibleIndex = 6
                .Columns("CurrencyPair").VisibleIndex = 7
                .Columns("HedgeCurrency").VisibleIndex = 8
                .Columns("SettledCurrency").VisibleIndex = 9
                .Columns("qFundCode").VisibleIndex = 10
                .Columns("fRefPrice").VisibleIndex = 11
                .Columns("CloseRefPrice").VisibleIndex = 12
                .Columns("ForwardPrice").VisibleIndex = 13
                .Columns("DEV_FaceValue").VisibleIndex = 14
                .Columns("SettledAmt").VisibleIndex = 15
                .Columns("Remarks").VisibleIndex = 16
                .Columns("VetoErr").VisibleIndex = 17
                .Columns("ValCode").VisibleIndex = 18
                .Columns("ReferenceNo").VisibleIndex = 19
                .Columns("qStockCode").VisibleIndex = 20
                .Columns("qMasterID").VisibleIndex = 21
            End With

            ' The transaction code entry is hidden in this view, since the import screen shows
            ' codes per row in the grid instead.
            lblTrnCode.Visible = False
            txtTrnCode.Visible = False
        Catch ex As Exception
            ' HandleException returns True when the policy says to rethrow.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Checks whether end-of-day processing allows changes for one row, and returns the row's
    ''' message. The method first chooses a cycle number from the stock code, then asks
    ''' JALVIVIKService.CheckEODFlag about that cycle. An empty result means the row may proceed.
    ''' </summary>
    Public Function CheckEOD(ByVal v_iRow As Integer, ByVal v_sFundCode As String, _
                             ByVal v_sStockCode As String, ByRef v_sErrMsg As String) As String
        ' Stays 0 when the stock is not linked in aaDerSecurityPdf and bCycle2nd is False, so that
        ' case is checked against cycle 0.
        Dim iCycleNo As Integer = 0
        Dim sClosedErr As String = ""

        ' A row with no stock code is checked against cycle 1.
        If v_sStockCode = "" Then
            iCycleNo = 1
        ElseIf UtilityService.CheckRecExist("qDerLink", v_sStockCode, "aaDerSecurityPdf", "") = False Then
            ' An unlinked stock moves to cycle 1 only when bCycle2nd is set.
            If bCycle2nd Then
                iCycleNo = 1
            End If
        Else
            ' Linked stocks take the closing cycle for that fund and stock.
            iCycleNo = UtilityService.GetCloseCycle(v_sFundCode, v_sStockCode)
        End If

        ' The error is prefixed with the row number, e.g. row 5 gives "Row 5 : " followed by
        ' sClosedErr.
        If JALVIVIKService.CheckEODFlag(iCycleNo, sClosedErr) = False Then
            v_sErrMsg = "Row " & v_iRow & " : " & sClosedErr
        Else
            ' Cleared on success because v_sErrMsg is ByRef and may still hold a message from an
            ' earlier row.
            v_sErrMsg = ""
        End If

        ' The same text goes to v_sErrMsg and the return value, so an empty string means the row
        ' is allowed.
        Return v_sErrMsg
    End Function
    ''' <summary>
    ''' Reapplies SetValCode on every tick or untick, so the value code follows the checkbox state
    ''' at once.
    ''' </summary>
    Private Sub chkValCode_CheckedChanged(sender As Object, e As EventArgs) Handles chkValCode.CheckedChanged
        Try
            SetValCode()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub txtRefNo_EditValueChanged(sender As Object, e As EventArgs) Handles txtRefNo.EditValueChanged
        Try
            ' The reference number is copied only while the box is ticked; unticking does not
            ' clear txtValCode here.
            If chkValCode.Checked = True Then
                ' Runs on each edit, so the value code keeps matching the reference number as it
                ' is typed while the box stays ticked.
                txtValCode.Text = txtRefNo.Text

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
