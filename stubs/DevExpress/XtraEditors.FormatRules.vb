' Stands in for DevExpress WinForms (DevExpress.XtraEditors format rules), which is not to be had here:
' the condition of a grid's format rule, and the appearance it gives the cells that meet it.
Imports DevExpress.Utils

Namespace XtraEditors

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Less
    End Enum

    ''' <summary>A condition on a cell's value (compared with Value1) and the appearance of the cells that meet it.</summary>
    Public Class FormatConditionRuleValue
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public ReadOnly Property Appearance As New AppearanceObject

        ''' <summary>Whether a value meets the condition; numbers are compared as numbers, else as text.</summary>
        Friend Function Matches(ByVal value As Object) As Boolean
            If Condition = FormatCondition.None Then Return False
            Dim order As Integer
            Dim a As Decimal, b As Decimal
            Dim empty = value Is Nothing OrElse IsDBNull(value)
            If Not empty AndAlso Not TypeOf value Is Boolean AndAlso Decimal.TryParse(Convert.ToString(value), a) AndAlso Decimal.TryParse(Convert.ToString(Value1), b) Then
                order = a.CompareTo(b)
            ElseIf TypeOf value Is Boolean OrElse TypeOf Value1 Is Boolean Then
                order = If(String.Equals(Convert.ToString(value), Convert.ToString(Value1), StringComparison.OrdinalIgnoreCase), 0, 1)
            Else
                order = String.Compare(If(empty, "", Convert.ToString(value)), Convert.ToString(Value1), StringComparison.CurrentCulture)
            End If
            Select Case Condition
                Case FormatCondition.Equal : Return order = 0
                Case FormatCondition.NotEqual : Return order <> 0
                Case FormatCondition.Less : Return Not empty AndAlso order < 0
            End Select
            Return False
        End Function
    End Class

End Namespace
