Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The counterparty codes used in the external managers' cash files and the counterparty and cash
''' stock each stands for, which UcRPTranProcess looks up (ValidateCPCode, ValidateStockCode)
''' before an external upload. Rows are added, changed and deleted in the grid and saved together.
''' </summary>
Public Class FormZALRORENMapCashCPList

    Private dtMapCashCP As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable

    Private Sub FormZALRORENMapCashCPList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Text = MYLanguage.Btn_MapCashCP
            GvColCPCode.Caption = MYLanguage.Col_CounterParty
            GvColStockCode.Caption = MYLanguage.Col_StockCode
            BtnAdd.Text = MYLanguage.Stt_Add
            BtnDelete.Text = MYLanguage.Stt_Delete
            BtnSave.Text = MYLanguage.Btn_Save
            LoadMapCashCP()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadMapCashCP()
        dtMapCashCP = FendarenServices.CALSAVOGeneralService.GetaaDORDAVIOMngExtMapCashCPPdf()
        ' Rows added in the grid take a key-in date and user (stamped again on save) and an empty
        ' name and ticker, which have no grid column, so that the table takes them.
        dtMapCashCP.Columns("KeyInDate").DefaultValue = FendarenServices.UtilityService.g_dtSysNow
        dtMapCashCP.Columns("KeyInBy").DefaultValue = SecurityManager.CurrentUser.U_ID
        dtMapCashCP.Columns("FullCPName").DefaultValue = ""
        dtMapCashCP.Columns("BBGTicker").DefaultValue = ""
        GridMap.DataSource = dtMapCashCP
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
            For Each dr As DataRow In dtMapCashCP.Rows
                If dr.RowState = DataRowState.Added Or dr.RowState = DataRowState.Modified Then
                    dr("KeyInDate") = FendarenServices.UtilityService.g_dtSysNow
                    dr("KeyInBy") = SecurityManager.CurrentUser.U_ID
                End If
            Next
            FendarenServices.CALSAVOGeneralService.Update_aaDORDAVIOMngExtMapCashCPPdf(dtMapCashCP)
            MessageBox.Show(MYLanguage.Str_SuccessfullySaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadMapCashCP()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
