' Shows the stocks assigned to one strategy in a grid and keeps a cash-balance label equal to 100
' minus the sum of their percentages. The constructor stores the strategy code and name, then
' loads the grid. The add button and the grid's edit button open FormStrategyPercent modally,
' while the delete button fetches the focused row's record, deletes it and saves it through the
' service. Each change ends with FillGrid, which reloads DT and recomputes the balance. Exceptions
' go to the "PresentationPolicy" handler and are rethrown only when it returns True.
Imports PelnoVik
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CommonLibrary
Imports ZallaNia.RM_Language.dsMultilingual

Public Class FormStrategyWizard
    Dim m_Code, m_Name As String
    ''' <summary>
    ''' Holds the rows from the last FillGrid, and CalCashBal reads it, so the balance matches the
    ''' grid only after a reload.
    ''' </summary>
    Dim DT As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable = New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable

    Private Sub ApplyUIText()
        LblStrategyCode.Text = MYLanguage.Lbl_StrategyCode
        LblStrategyName.Text = MYLanguage.Lbl_StrategyName
        gvColStockCode.Caption = MYLanguage.Col_StockCode
        gvColPercentage.Caption = MYLanguage.Col_TargetPerc
        Me.Text = MYLanguage.Hdr_StrategyWizard
        LblTitle.Text = MYLanguage.Str_StockStrategyWizard
        GroupStrategy.Text = MYLanguage.Hdr_StrategyInformation
        btnNew.Text = MYLanguage.Btn_AddStock

        RepositoryItemButton.Buttons(0).SuperTip = GetSuperTips(MYLanguage.Stt_Edit, MYLanguage.Stc_Edit)
        RepositoryItemButton.Buttons(1).SuperTip = GetSuperTips(MYLanguage.Stt_Delete, MYLanguage.Stc_Delete)
        btnNew.SuperTip = GetSuperTips(MYLanguage.Stt_AddNew, MYLanguage.Stc_AddNewStock)
    End Sub

    Public Sub New(ByVal v_sStrategyCode As String, v_StrategyName As String)
        InitializeComponent()
        ApplyUIText()

        m_Code = v_sStrategyCode
        m_Name = v_StrategyName
        lblCode.Text = m_Code
        lblName.Text = m_Name
        ' Runs after m_Code is set because the query uses that code.
        FillGrid()
    End Sub

    Private Sub RepositoryItemButton_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButton.ButtonClick
        Try

            ' Button index 0 edits and index 1 deletes, while any other index does nothing.
            If e.Button.Index = 0 Then
                ' ShowDialog blocks until the percent form closes, so the reload afterwards sees
                ' its saved changes.
                Dim Form As New FormStrategyPercent(GridView.GetFocusedRowCellValue("qStrategyCode").ToString, GridView.GetFocusedRowCellValue("qStockCode").ToString)
                Form.ShowDialog()
                Form.Dispose()
                FillGrid()
            ElseIf e.Button.Index = 1 Then


                If MessageBox.Show(MYLanguage.Str_DeleteRequest + "?", MYLanguage.Stt_Delete, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' --- delete row
                    Dim Tempdt As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable = New RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
                    ' The record is fetched again by strategy and stock code rather than taken
                    ' from DT, and if nothing comes back the update below still runs with an empty
                    ' table.
                    Tempdt = FendarenServices.CALSAVOTranService.GetStrategyStockByStrategyCodeStockCode(GridView.GetFocusedRowCellValue("qStrategyCode").ToString, GridView.GetFocusedRowCellValue("qStockCode").ToString)
                    If Tempdt.Rows.Count > 0 Then
                        ' Delete only marks the row, and the update call that follows removes it
                        ' from storage.
                        Tempdt(0).Delete()
                    End If
                    FendarenServices.CALSAVOTranService.UpdateStrategyStockCalsavo(Tempdt)

                    FillGrid()
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FillGrid()
        Try
            DT = FendarenServices.CALSAVOTranService.GetStrategyStockByStrategyCode(m_Code)
            GridStrategy.DataSource = DT
            LblCashBalance.Text = "Cash Balance: " + CalCashBal().ToString + "%"
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            ' An empty stock code makes the percent form add a new stock to this strategy.
            Dim Form As New FormStrategyPercent(lblCode.Text, "")
            Form.ShowDialog()
            Form.Dispose()
            FillGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Function CalCashBal() As Double
        Try
            Dim dValue As Decimal = 100

            For i As Integer = 0 To DT.Rows.Count - 1
                ' CDec keeps any fractional part of each stored percentage when subtracting. For
                ' example, rows of 40 and 35 give 100 - 40 - 35 = 25. It
                ' goes negative when the rows total more than 100.
                dValue -= CDec(DT(i)("StrategyPercentage"))
            Next

            ' If the policy swallows an exception, the function returns its default of 0.
            CalCashBal = dValue
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function

End Class
