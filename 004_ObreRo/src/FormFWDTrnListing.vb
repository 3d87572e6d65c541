Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' Lists the back-office currency forward transactions of a date range for one to be edited. The
''' caller calls Initialize, shows the form, then reads ReturnSelectedTran().
''' </summary>
Public Class FormFWDTrnListing

    ''' <summary>
    ''' Stays Nothing unless Select is clicked, so closing the form any other way cancels.
    ''' </summary>
    Private DTSelected As DataTable

    ''' <summary>
    ''' Both dates start at the back-office business date, and that day's transactions are listed.
    ''' </summary>
    Public Sub Initialize()
        Try
            dtpStartDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            dtpEndDate.DateTime = dtpStartDate.DateTime
            ListTransaction()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Every fund, forward and transaction code ("%%" matches all) traded between the two dates.
    ''' </summary>
    Private Sub ListTransaction()
        gcFWDTrn.DataSource = FendarenServices.RadarPortFolioService.GetFWDTrnListing("%%", "%%", dtpStartDate.DateTime, dtpEndDate.DateTime, "%%")
        gvFWDTrn.BestFitColumns()
    End Sub

    ''' <summary>
    ''' The picked transaction as a one-row table with every column of the listing; Nothing when
    ''' cancelled.
    ''' </summary>
    Public Function ReturnSelectedTran() As DataTable
        Return DTSelected
    End Function

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            ListTransaction()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            DTSelected = CType(gcFWDTrn.DataSource, DataTable).Clone()
            If gvFWDTrn.FocusedRowHandle >= 0 Then
                DTSelected.ImportRow(gvFWDTrn.GetFocusedDataRow())
            End If
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
