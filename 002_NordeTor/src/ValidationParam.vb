''' <summary>
''' A name-value pair that Validation.GetParam searches by exact name.
''' </summary>
Public Class ValidationParam

    Public Name As String
    Public Value As String

    Public Sub New(ByVal ParamName As String, ByVal ParamValue As String)
        Name = ParamName
        Value = ParamValue
    End Sub

End Class
