' Stands in for DevExpress WinForms (DevExpress.XtraEditors.Mask), which is not to be had here: the
' input mask settings of a text editor.
Namespace XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
        DateTime
        RegEx
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
    End Enum

    ''' <summary>
    ''' The mask set on a text editor. A Numeric mask makes typed text a number; a numeric or date mask
    ''' that is a .NET format string also formats the value when UseMaskAsDisplayFormat is set.
    ''' </summary>
    Public Class MaskProperties
        Friend Owner As Repository.RepositoryItem

        Private fMaskType As MaskType
        Private fEditMask As String = ""

        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property AutoComplete As AutoCompleteType

        Public Property MaskType As MaskType
            Get
                Return fMaskType
            End Get
            Set(value As MaskType)
                fMaskType = value
                Owner?.OnPropertiesChanged()
            End Set
        End Property

        Public Property EditMask As String
            Get
                Return fEditMask
            End Get
            Set(value As String)
                fEditMask = If(value, "")
                Owner?.OnPropertiesChanged()
            End Set
        End Property
    End Class

End Namespace
