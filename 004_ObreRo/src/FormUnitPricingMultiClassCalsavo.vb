''' <summary>
''' The dialog that the unit pricing screen's Multi-Class Pricing button opens.
''' </summary>
Public Class FormUnitPricingMultiClassCalsavo
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Btn_MultiClassCALSAVO
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
