' Stands in for DevExpress WinForms (DevExpress.LookAndFeel), which is not to be had here: the skin
' settings of a control, which plain Windows Forms has no use for; they are kept as set.
Namespace LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
        Office2003
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle
    End Class

End Namespace
