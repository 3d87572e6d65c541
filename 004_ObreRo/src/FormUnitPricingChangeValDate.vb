''' <summary>
''' The dialog that the unit pricing screen's Change Date button opens.
''' </summary>
Public Class FormUnitPricingChangeValDate
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Btn_ChangeDate
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
