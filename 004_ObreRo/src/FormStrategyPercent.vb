Imports PelnoVik
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' The target percentage of one stock in an investment strategy. With a stock code it edits that
''' stock's row and the code stays locked; with "" the stock is picked and its row is added (or
''' updated, when the strategy holds it already). Save sends the row through
''' UpdateStrategyStockCalsavo, as FormStrategyWizard's delete does.
''' </summary>
Public Class FormStrategyPercent
    ''' <summary>
    ''' m_Code is the strategy code used for both the lookup and the saved row; m_StockCode is the
    ''' stock passed in, or "" when the user is to pick one in the combo.
    ''' </summary>
    Dim m_Code, m_StockCode As String

    Private Sub ApplyUIText()
        LblStockCode.Text = MYLanguage.Lbl_StockCode
        LblPercentage.Text = MYLanguage.Col_TargetPerc
        BtnSave.Text = MYLanguage.Btn_Save
        BtnCancel.Text = MYLanguage.Btn_Cancel
        Me.Text = MYLanguage.Hdr_StrategyWizard
    End Sub

    ''' <summary>
    ''' With a stock code, the combo shows that code and is disabled, and the percentage is filled
    ''' in only if a stored row exists; otherwise the calculator keeps its designer value.
    ''' </summary>
    Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
        InitializeComponent()
        ApplyUIText()

        m_Code = v_sStrategyCode
        m_StockCode = v_sStockCode
        ' Both handlers fill the combo with the "STOCKSDF" list only when the user asks for it,
        ' either by the ellipsis button or by typing.
        AddHandler CmbStockCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbStockCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        If m_StockCode <> "" Then
            Dim DT As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable = FendarenServices.CALSAVOTranService.GetStrategyStockByStrategyCodeStockCode(m_Code, m_StockCode)
            CmbStockCode.SetMyValue(m_StockCode)
            CmbStockCode.Enabled = False
            If DT.Rows.Count > 0 Then
                CalcPercentage.EditValue = DT(0).StrategyPercentage
            End If
        End If
    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button loads and opens the list; other buttons of the combo are
            ' ignored here.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                QuickCMBLoad("STOCKSDF", sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' sender is an Object, so Text and ShowPopup are bound at run time; typed text not yet
            ' in the list is passed to QuickCMBLoad as a third argument before the popup opens.
            If sender.Text <> Nothing Then
                QuickCMBLoad("STOCKSDF", sender, sender.Text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        Try
            ' A failed validation stops here, before any service call.
            If dvpData.Validate = False Then
                MessageBox.Show(MYLanguage.Str_ValidateFail, MYLanguage.Str_Error, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The row is looked up again for the stock chosen now, not the one from the
            ' constructor. If the strategy already holds the picked stock, its row is updated
            ' instead of a second one being added.
            Dim DT As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable = FendarenServices.CALSAVOTranService.GetStrategyStockByStrategyCodeStockCode(m_Code, CmbStockCode.EditValue.ToString)
            Dim Row As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoRow
            If DT.Rows.Count > 0 Then
                Row = DT(0)
            Else
                Row = DT.NewaaDORDAVIOStrategyStockCalsavoRow
                Row.qStrategyCode = m_Code
                Row.qStockCode = CmbStockCode.EditValue.ToString
            End If
            Row.StrategyPercentage = CDbl(CalcPercentage.EditValue)
            Row.KeyInDate = FendarenServices.UtilityService.g_dtSysNow
            Row.KeyInBy = SecurityManager.CurrentUser.U_ID
            ' A new row stays Detached until it is added, while a fetched row already belongs to
            ' the table and would throw if added again.
            If Row.RowState = DataRowState.Detached Then
                DT.Rows.Add(Row)
            End If
            FendarenServices.CALSAVOTranService.UpdateStrategyStockCalsavo(DT)

            ' OK is set only after the update returns, so a caller sees OK only when the save went
            ' through; on an exception the form stays open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
