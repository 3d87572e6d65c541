Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The fund codes used in the external managers' files and the fund each stands for: the fund
''' mappings of source type ZALROREN, which UcRPTranProcess looks up (ValidateFundCode) before an
''' external upload. Rows are added, changed and deleted in the grid and saved together.
''' </summary>
Public Class FormCTMMapFundList

    Private Const SourceType As String = "ZALROREN"
    Private dtMapFund As RS_MatchingEngine.DsProGenFo.FoCTMMapFundPdfDataTable

    Private Sub FormCTMMapFundList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Text = MYLanguage.Btn_MapFund
            GvColLocalCode.Caption = MYLanguage.Col_FundCode
            BtnAdd.Text = MYLanguage.Stt_Add
            BtnDelete.Text = MYLanguage.Stt_Delete
            BtnSave.Text = MYLanguage.Btn_Save
            LoadMapFund()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadMapFund()
        dtMapFund = FendarenServices.MatchingEngineService.GetFoCTMMapFundPdf()
        ' Rows added in the grid take the source type of this list, and a key-in date and user
        ' (stamped again on save) so that the table takes them.
        dtMapFund.Columns("SourceType").DefaultValue = SourceType
        dtMapFund.Columns("KeyInDate").DefaultValue = FendarenServices.UtilityService.g_dtSysNow
        dtMapFund.Columns("KeyInBy").DefaultValue = SecurityManager.CurrentUser.U_ID
        dtMapFund.DefaultView.RowFilter = "SourceType = '" & SourceType & "'"
        GridMap.DataSource = dtMapFund.DefaultView
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        GridViewMap.AddNewRow()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        If GridViewMap.FocusedRowHandle >= 0 AndAlso MessageBox.Show(MYLanguage.Stc_AreYouSureToDelete, MYLanguage.Str_DeleteConfirmation, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            GridViewMap.DeleteRow(GridViewMap.FocusedRowHandle)
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            GridViewMap.UpdateCurrentRow()
            For Each dr As DataRow In dtMapFund.Rows
                If dr.RowState = DataRowState.Added Or dr.RowState = DataRowState.Modified Then
                    dr("KeyInDate") = FendarenServices.UtilityService.g_dtSysNow
                    dr("KeyInBy") = SecurityManager.CurrentUser.U_ID
                End If
            Next
            FendarenServices.MatchingEngineService.UpdateFoCTMMapFundPdf(dtMapFund)
            MessageBox.Show(MYLanguage.Str_SuccessfullySaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadMapFund()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
