Imports PelnoVik

''' <summary>
''' Tells the user which funds have more than one unit pricing record open, as the unit pricing
''' screen finds them before it loads its grid.
''' </summary>
Public Class FormUnitPricingMultiOpenState

    Public Sub New(ByVal v_dtblCountOpenStateUP As RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable)
        InitializeComponent()
        gcOpenState.DataSource = v_dtblCountOpenStateUP
        gvOpenState.BestFitColumns()
    End Sub

End Class
