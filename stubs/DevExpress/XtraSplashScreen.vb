' Stands in for DevExpress WinForms (DevExpress.XtraSplashScreen), which is not to be had here: shows
' and closes one wait form over a window, on the calling thread.
Imports DevExpress.XtraWaitForm

Namespace XtraSplashScreen

    Public Enum ParentFormState
        Unlocked
        Locked
    End Enum

    ''' <summary>
    ''' ShowForm opens a wait form of the given type centred over the caller's window (Locked also
    ''' disables that window until the form closes); Default is the manager of the open form, through
    ''' which its caption and description are set; CloseForm closes it.
    ''' </summary>
    Public Class SplashScreenManager
        Private ReadOnly form As Form
        Private ReadOnly lockedWindow As Form

        Private Sub New(ByVal form As Form, ByVal lockedWindow As Form)
            Me.form = form
            Me.lockedWindow = lockedWindow
        End Sub

        ''' <summary>The manager of the wait form now open; Nothing when none is.</summary>
        Public Shared ReadOnly Property [Default] As SplashScreenManager

        Public Shared Sub ShowForm(ByVal parent As Control, ByVal formType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
            ShowForm(parent, formType, useFadeIn, useFadeOut, ParentFormState.Unlocked)
        End Sub

        Public Shared Sub ShowForm(ByVal parent As Control, ByVal formType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean, ByVal throwExceptionIfAlreadyOpened As Boolean)
            If throwExceptionIfAlreadyOpened AndAlso _Default IsNot Nothing Then Throw New InvalidOperationException("A wait form is already shown.")
            ShowForm(parent, formType, useFadeIn, useFadeOut, ParentFormState.Unlocked)
        End Sub

        Public Shared Sub ShowForm(ByVal parent As Control, ByVal formType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean, ByVal parentState As ParentFormState)
            CloseForm(False)
            Dim window = If(parent Is Nothing, Nothing, If(TryCast(parent, Form), parent.FindForm()))
            Dim waitForm = DirectCast(Activator.CreateInstance(formType), Form)
            Dim area = If(window IsNot Nothing AndAlso window.Visible, window.Bounds, Screen.PrimaryScreen.WorkingArea)
            waitForm.StartPosition = FormStartPosition.Manual
            waitForm.Location = New Point(area.X + (area.Width - waitForm.Width) \ 2, area.Y + (area.Height - waitForm.Height) \ 2)
            Dim locked = If(parentState = ParentFormState.Locked, window, Nothing)
            If locked IsNot Nothing Then locked.Enabled = False
            If window IsNot Nothing AndAlso window.Visible Then waitForm.Show(window) Else waitForm.Show()
            waitForm.Refresh()
            _Default = New SplashScreenManager(waitForm, locked)
        End Sub

        Public Shared Sub CloseForm(ByVal throwExceptionIfAlreadyClosed As Boolean)
            Dim current = _Default
            If current Is Nothing Then
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("No wait form is shown.")
                Return
            End If
            _Default = Nothing
            If current.lockedWindow IsNot Nothing Then current.lockedWindow.Enabled = True
            current.form.Close()
            current.form.Dispose()
        End Sub

        Public Sub SetWaitFormCaption(ByVal caption As String)
            Dim waitForm = TryCast(form, WaitForm)
            If waitForm IsNot Nothing Then waitForm.SetCaption(caption) Else form.Text = caption
        End Sub

        Public Sub SetWaitFormDescription(ByVal description As String)
            Dim waitForm = TryCast(form, WaitForm)
            If waitForm IsNot Nothing Then waitForm.SetDescription(description)
        End Sub
    End Class

End Namespace
