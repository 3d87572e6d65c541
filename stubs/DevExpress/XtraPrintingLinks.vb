' Stands in for DevExpress WinForms (DevExpress.XtraPrintingLinks), which is not to be had here: the print
' link that a screen keeps among its components; no screen prints through it, so it holds nothing more.
Namespace XtraPrintingLinks

    Public Class DataGridLink
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
