''' <summary>
''' The dialog that the unit pricing screen's Cycle Lock button opens.
''' </summary>
Public Class FormUnitPricingEODLockCtrl
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Text = MYLanguage.Btn_CycleLock
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

End Class
