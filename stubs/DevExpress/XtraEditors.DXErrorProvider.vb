' Stands in for DevExpress WinForms (DevExpress.XtraEditors.DXErrorProvider), which is not to be had
' here: validation rules on editors and the providers that check them and mark failed editors.
Namespace XtraEditors.DXErrorProvider

    Public Enum ConditionOperator
        None
        NotEquals
        Greater
        GreaterOrEqual
        IsNotBlank
    End Enum

    Public Enum CompareControlOperator
        None
        GreaterOrEqual
    End Enum

    ''' <summary>When a provider checks its rules: Auto also as each editor is left; the others when Validate is called.</summary>
    Public Enum ValidationMode
        [Default]
        Auto
        Manual
        Custom
    End Enum

    ''' <summary>A check on an editor's value, with the text shown where it fails.</summary>
    Public MustInherit Class ValidationRuleBase
        Public Property ErrorText As String = ""

        Public MustOverride Function Validate(ByVal control As Control, ByVal value As Object) As Boolean

        ''' <summary>Nothing, DBNull and text of blanks count as no value.</summary>
        Friend Shared Function IsBlank(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value) OrElse Convert.ToString(value).Trim() = ""
        End Function

        ''' <summary>
        ''' Compares two values as numbers when both are numbers, as dates when both are dates, else as
        ''' text; Nothing when either is blank.
        ''' </summary>
        Friend Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer?
            If IsBlank(a) OrElse IsBlank(b) Then Return Nothing
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a).CompareTo(CDate(b))
            Dim x, y As Double
            Dim culture = Globalization.CultureInfo.CurrentCulture
            If Not TypeOf a Is Date AndAlso Not TypeOf b Is Date AndAlso
               Double.TryParse(Convert.ToString(a, culture), Globalization.NumberStyles.Any, culture, x) AndAlso
               Double.TryParse(Convert.ToString(b, culture), Globalization.NumberStyles.Any, culture, y) Then Return x.CompareTo(y)
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
        End Function
    End Class

    ''' <summary>Checks the value against Value1 with ConditionOperator.</summary>
    Public Class ConditionValidationRule
        Inherits ValidationRuleBase

        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object

        Public Overrides Function Validate(ByVal control As Control, ByVal value As Object) As Boolean
            Dim comparison = Compare(value, Value1)
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank : Return Not IsBlank(value)
                Case ConditionOperator.NotEquals : Return If(comparison.HasValue, comparison.Value <> 0, IsBlank(value) <> IsBlank(Value1))
                Case ConditionOperator.Greater : Return comparison.HasValue AndAlso comparison.Value > 0
                Case ConditionOperator.GreaterOrEqual : Return comparison.HasValue AndAlso comparison.Value >= 0
                Case Else : Return True
            End Select
        End Function
    End Class

    ''' <summary>Checks the value against the value of another editor.</summary>
    Public Class CompareAgainstControlValidationRule
        Inherits ValidationRuleBase

        Public Property Control As Control
        Public Property CompareControlOperator As CompareControlOperator

        Public Overrides Function Validate(ByVal control As Control, ByVal value As Object) As Boolean
            If CompareControlOperator = CompareControlOperator.None Then Return True
            Dim comparison = Compare(value, DXValidationProvider.GetValue(Me.Control))
            Return comparison.HasValue AndAlso comparison.Value >= 0
        End Function
    End Class

    ''' <summary>Marks controls with an error icon and text.</summary>
    Public Class DXErrorProvider
        Inherits ErrorProvider

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>
    ''' Holds a rule per editor. Validate checks them all (or one editor's), marks each editor whose
    ''' rule fails with the rule's ErrorText, clears the mark of those that pass, and returns whether
    ''' all passed.
    ''' </summary>
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly rules As New Dictionary(Of Control, ValidationRuleBase)
        Private ReadOnly errors As New ErrorProvider With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ValidationMode As ValidationMode

        Public Sub SetValidationRule(ByVal control As Control, ByVal rule As ValidationRuleBase)
            If control Is Nothing Then Return
            If rule Is Nothing Then
                rules.Remove(control)
                RemoveControlError(control)
                Return
            End If
            If Not rules.ContainsKey(control) Then AddHandler control.Validating, AddressOf Control_Validating
            rules(control) = rule
        End Sub

        Private Function GetValidationRule(ByVal control As Control) As ValidationRuleBase
            Dim rule As ValidationRuleBase = Nothing
            rules.TryGetValue(control, rule)
            Return rule
        End Function

        Public Function Validate() As Boolean
            Dim valid = True
            For Each control In rules.Keys.ToList()
                If Not Validate(control) Then valid = False
            Next
            Return valid
        End Function

        Public Function Validate(ByVal control As Control) As Boolean
            Dim rule = GetValidationRule(control)
            If rule Is Nothing Then Return True
            If rule.Validate(control, GetValue(control)) Then
                RemoveControlError(control)
                Return True
            End If
            errors.SetError(control, rule.ErrorText)
            Return False
        End Function

        Public Sub RemoveControlError(ByVal control As Control)
            errors.SetError(control, "")
        End Sub

        Private Sub Control_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            If ValidationMode = ValidationMode.Auto Then Validate(DirectCast(sender, Control))
        End Sub

        ''' <summary>An editor's EditValue; the text of any other control.</summary>
        Friend Shared Function GetValue(ByVal control As Control) As Object
            If control Is Nothing Then Return Nothing
            If TypeOf control Is BaseEdit Then Return DirectCast(control, BaseEdit).EditValue
            If TypeOf control Is CheckEdit Then Return DirectCast(control, CheckEdit).EditValue
            If TypeOf control Is PictureEdit Then Return DirectCast(control, PictureEdit).EditValue
            Return control.Text
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then errors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
