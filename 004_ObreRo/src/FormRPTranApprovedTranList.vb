Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The transactions that the user approved for a business date (SetParameters), from the approval
''' records. Reverse takes back the user's approval of the focused transaction after a confirmation,
''' so that it shows as not approved on the approval screen again.
''' </summary>
Public Class FormRPTranApprovedTranList

    Private dtBizDate As Date

    Public Sub SetParameters(ByVal v_dtBizDate As Date)
        dtBizDate = v_dtBizDate
    End Sub

    Private Sub FormRPTranApprovedTranList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Text = MYLanguage.Btn_ApprovedTransaction
            BtnReverse.Text = MYLanguage.Stt_Reverse
            LoadApprovedTran()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadApprovedTran()
        GridApproved.DataSource = FendarenServices.CALSAVOComplianceService.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(dtBizDate, SecurityManager.CurrentUser.U_ID)
        GridViewApproved.BestFitColumns()
    End Sub

    Private Sub BtnReverse_Click(sender As Object, e As EventArgs) Handles BtnReverse.Click
        Try
            If GridViewApproved.FocusedRowHandle < 0 Then
                MessageBox.Show(MYLanguage.Str_SelectRecordtoProceed, MYLanguage.Str_InvalidSelection, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim sTranID As String = GridViewApproved.GetFocusedRowCellValue("qEventTrxID").ToString
            If MessageBox.Show(MYLanguage.Str_ConfirmReverse & sTranID & "?", MYLanguage.Str_Confirm, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                FendarenServices.CALSAVOComplianceService.FoAAAAApprovalTrnReverseByEventTrxID(sTranID)
                LoadApprovedTran()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
