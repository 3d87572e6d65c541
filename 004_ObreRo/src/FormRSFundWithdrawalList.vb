''' <summary>
''' Lets the user choose one fund withdrawal from a grid filled by a service call, and returns that
''' choice to the caller. On load, FillGrid binds the returned table to the grid and sizes its
''' columns. Double-clicking a row stores its fund code, type and gross proceed in private fields
''' and then closes the form. If the row is already marked as generated, the user must first confirm
''' the overwrite. The caller reads the stored choice through GetResult.
''' </summary>
Public Class FormRSFundWithdrawalList

    ''' <summary>
    ''' The result fields start empty or zero and change only when a row is double-clicked.
    ''' </summary>
    Private sResultFundCode As String = ""
    Private sResultType As String = ""
    Private dResultAmount As Double = 0.0
    ''' <summary>
    ''' Returns the stored choice through the ByRef arguments, so a caller that reads it before any
    ''' row is chosen gets "", "" and 0.
    ''' </summary>
    Public Sub GetResult(ByRef r_sFundCode As String, ByRef r_sType As String, ByRef r_dAmount As Double)

        Try

            r_sFundCode = sResultFundCode
            r_sType = sResultType
            r_dAmount = dResultAmount

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Exit Sub
        End Try

    End Sub

    Private Sub FillGrid()

        Try

            ' The new table is replaced at once by the service result, so only its declared type
            ' matters here.
            Dim dt As New PelnoVik.RS_MelbeVel.DsProEqtFo.sp_PoolWithdrawalListDataTable
            dt = PelnoVik.FendarenServices.MelbeVelService.GetFundWithdrawalList

            ' Setting the source to an empty string first resets the grid's binding before the new
            ' table is assigned.
            GridMain.DataSource = ""
            GridMain.DataSource = dt

            GridViewMain.BestFitColumns()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Exit Sub
        End Try
    End Sub

    Private Sub FormRSFundWithdrawalList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillGrid()
            Exit Sub
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Exit Sub
        End Try
    End Sub

    Private Sub GridViewMain_DoubleClick(sender As Object, e As EventArgs) Handles GridViewMain.DoubleClick
        Try

            Dim bClose As Boolean = False
            ' A negative handle means no data row is focused, so nothing is stored and the form
            ' stays open.
            If GridViewMain.FocusedRowHandle >= 0 Then
                sResultFundCode = GridViewMain.GetRowCellDisplayText(GridViewMain.FocusedRowHandle, "qFundCode")
                sResultType = GridViewMain.GetRowCellDisplayText(GridViewMain.FocusedRowHandle, "Type")
                ' The amount is read from the underlying cell value, not the text shown with the "{0:n}" format.
                dResultAmount = CDbl(GridViewMain.GetRowCellValue(GridViewMain.FocusedRowHandle, "GrossProceed"))

                ' Only the exact text "YES" asks for confirmation; any other text closes the form
                ' straight away.
                If GridViewMain.GetRowCellDisplayText(GridViewMain.FocusedRowHandle, "Generated") = "YES" Then

                    If DevExpress.XtraEditors.XtraMessageBox.Show("Withdrawal Orders for Fund: " & sResultFundCode & " has been generated, do you want to overwrite it?" & vbNewLine &
                                                                  "This will reset all allocation details.", "Record Exist Detected", MessageBoxButtons.YesNo, MessageBoxIcon.Question) =
                                                                  Windows.Forms.DialogResult.No Then
                        ' Declining leaves the form open and clears the result fields, so GetResult
                        ' returns nothing until a row is confirmed.
                        sResultFundCode = ""
                        sResultType = ""
                        dResultAmount = 0.0
                        bClose = True
                        Exit Sub
                    Else
                        bClose = True
                    End If
                Else
                    bClose = True
                End If


                ' This close is reached both for rows not yet generated and after the user
                ' confirms an overwrite.
                If bClose Then
                    Me.Close()
                End If
            End If

            Exit Sub
        Catch ex As Exception
            ' The policy decides whether to rethrow; if it does not, the error is absorbed and the
            ' handler just ends.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            Exit Sub
        End Try
    End Sub
End Class
