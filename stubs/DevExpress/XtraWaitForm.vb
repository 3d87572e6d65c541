' Stands in for DevExpress WinForms (DevExpress.XtraWaitForm), which is not to be had here: the small
' window with a caption and a description that SplashScreenManager shows while work runs.
Namespace XtraWaitForm

    ''' <summary>A borderless window with a bold caption, a description and a running bar.</summary>
    Public Class WaitForm
        Inherits Form

        Private ReadOnly captionLabel As New Label With {.AutoSize = False, .Dock = DockStyle.Top, .Height = 24, .Text = "Please Wait", .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly descriptionLabel As New Label With {.AutoSize = False, .Dock = DockStyle.Top, .Height = 22, .Text = "Loading ...", .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly bar As New ProgressBar With {.Dock = DockStyle.Bottom, .Height = 14, .Style = ProgressBarStyle.Marquee}

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedSingle
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            ClientSize = New Size(260, 72)
            Padding = New Padding(10, 4, 10, 6)
            captionLabel.Font = New Font(Font, FontStyle.Bold)
            Controls.Add(bar)
            Controls.Add(descriptionLabel)
            Controls.Add(captionLabel)
        End Sub

        Public Overridable Sub SetCaption(ByVal caption As String)
            captionLabel.Text = caption
            captionLabel.Refresh()
        End Sub

        Public Overridable Sub SetDescription(ByVal description As String)
            descriptionLabel.Text = description
            descriptionLabel.Refresh()
        End Sub
    End Class

End Namespace
