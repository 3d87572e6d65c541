''' <summary>
''' The dialog that the unit pricing screen's Update Dormant button opens.
''' </summary>
Public Class FormUnitPricingDormant
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Btn_UpdDormant
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
