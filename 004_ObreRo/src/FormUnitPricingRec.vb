Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' The unit pricing record of one fund, as a double-click on the unit pricing screen opens it: its
''' row on the pricing date, with its row on the last pricing date for comparison.
''' </summary>
Public Class FormUnitPricingRec

    Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dtLastValDate As Date)
        InitializeComponent()
        Me.Text = Me.Text & " - " & v_sFundCode & " (" & Format(v_dtValDate, "d-MMM-yyyy") & ")"
        Try
            Dim DT As RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable = FendarenServices.UnitPricingService.GetUnitPricingTrnByDateByFund(v_sFundCode, v_dtValDate)
            DT.Merge(FendarenServices.UnitPricingService.GetUnitPricingTrnByDateByFund(v_sFundCode, v_dtLastValDate))
            gcUPRec.DataSource = DT
            gvUPRec.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
