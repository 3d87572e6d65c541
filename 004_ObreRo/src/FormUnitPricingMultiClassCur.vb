''' <summary>
''' The dialog that the unit pricing screen's Multi-Class Currency button opens.
''' </summary>
Public Class FormUnitPricingMultiClassCur
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Hdr_MultiClassCur
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
