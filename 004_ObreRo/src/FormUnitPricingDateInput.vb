''' <summary>
''' The dialog that the unit pricing screen's Price Change button opens.
''' </summary>
Public Class FormUnitPricingDateInput
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Btn_PriceChange
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
