''' <summary>
''' Extends the WinForms browser so that, at run time, a child-window destroy notification raises
''' Closing for the host.
''' </summary>
Public Class ExtendedWebBrowser
    Inherits WebBrowser

    Private Const WM_PARENTNOTIFY As Integer = 528
    Private Const WM_DESTROY As Integer = 2

    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_PARENTNOTIFY
                If Not DesignMode Then
                    ' The whole WParam must equal the destroy code, so other child notifications
                    ' raise nothing.
                    If m.WParam.ToInt32() = WM_DESTROY Then
                        RaiseEvent Closing(Me, EventArgs.Empty)
                    End If
                End If
                ' Default processing here bypasses the base browser's own handling of this
                ' message.
                MyBase.DefWndProc(m)

            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub

    ' Implements the WindowClosing event

    Public Event Closing As ClosingEventHandler
End Class

Public Delegate Sub ClosingEventHandler(ByVal sender As Object, ByVal e As EventArgs)
