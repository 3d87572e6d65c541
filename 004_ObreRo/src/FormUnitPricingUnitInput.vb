Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The unit pricing input of the pricing date that the unit pricing screen shows.
''' </summary>
Public Class FormUnitPricingUnitInput

    Public Sub New(ByVal v_dtValDate As Date)
        InitializeComponent()
        Me.Text = MYLanguage.Btn_UnitPricingInput & " - " & Format(v_dtValDate, "d-MMM-yyyy")
        Try
            gcUPInput.DataSource = FendarenServices.UnitPricingService.GetUnitPricingInputTrnByDate(v_dtValDate)
            gvUPInput.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
