Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The unit pricing transactions of the pricing date that the unit pricing screen shows, with the
''' fees that are paid from them.
''' </summary>
Public Class FormUnitPricingPayment

    Public Sub New(ByVal v_dtValDate As Date)
        InitializeComponent()
        Me.Text = MYLanguage.Btn_UPPayment & " - " & Format(v_dtValDate, "d-MMM-yyyy")
        Try
            gcUPPayment.DataSource = FendarenServices.UnitPricingService.GetUnitPricingTrnByValDate(v_dtValDate)
            gvUPPayment.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
