Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' Lists the current currency forward holdings for a closing deal. The caller calls Initialize,
''' shows the form, then reads ReturnSelectedTran().
''' </summary>
Public Class FormCurrencyFwdHolding

    ''' <summary>
    ''' Stays Nothing unless Select is clicked, so closing the form any other way cancels.
    ''' </summary>
    Private DTSelected As DataTable

    ''' <summary>
    ''' Lists the holdings of every fund and forward ("%%" matches all). With v_bMultiSelect several
    ''' holdings can be ticked; otherwise the focused one is picked.
    ''' </summary>
    Public Sub Initialize(ByVal v_bMultiSelect As Boolean)
        Try
            gvHolding.OptionsSelection.MultiSelect = v_bMultiSelect
            gcHolding.DataSource = FendarenServices.RadarPortFolioService.LoadFWDHoldingbyFundNStock("%%", "%%", "%%")
            gvHolding.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The picked holdings, with every column of the listing; Nothing when cancelled.
    ''' </summary>
    Public Function ReturnSelectedTran() As DataTable
        Return DTSelected
    End Function

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            DTSelected = CType(gcHolding.DataSource, DataTable).Clone()
            For Each iRowHandle As Integer In gvHolding.GetSelectedRows()
                DTSelected.ImportRow(gvHolding.GetDataRow(iRowHandle))
            Next
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
