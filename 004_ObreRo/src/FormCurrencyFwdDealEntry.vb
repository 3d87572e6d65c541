Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports FendarenCommonLib

''' <summary>
''' Lists the front-office currency forward deals of a trade date for one to be loaded again. The
''' caller shows the form, then reads GetListingResult().
''' </summary>
Public Class FormCurrencyFwdDealEntry

    ''' <summary>
    ''' Stays empty unless a deal is picked, so closing the form any other way cancels.
    ''' </summary>
    Private sGroupID As String = ""

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        Try
            ' The back-office business date's deals are listed first.
            dtpTradeDate.DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
            ListDeal()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Every fund and status ("%%" matches all) of the forward product on the trade date.
    ''' </summary>
    Private Sub ListDeal()
        gcDeal.DataSource = FendarenServices.RadarDerivativeService.GetFoCurOrdTrnByFundNTradeDate(dtpTradeDate.DateTime, "%%", "%%", ClassCommonLib.CurrencyForward)
        gvDeal.BestFitColumns()
    End Sub

    ''' <summary>
    ''' The group ID of the picked deal; "" when cancelled.
    ''' </summary>
    Public Function GetListingResult() As String
        Return sGroupID
    End Function

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            ListDeal()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            If gvDeal.FocusedRowHandle >= 0 Then
                sGroupID = gvDeal.GetFocusedRowCellValue(gccGroupID).ToString
            End If
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
