' Stands in for DevExpress WinForms (DevExpress.XtraNavBar), which is not to be had here: a side pane
' that shows its active group's caption above the group's controls.
Imports DevExpress.Utils

Namespace XtraNavBar

    ''' <summary>
    ''' Only the active group's caption and container are drawn, with no group buttons or overflow
    ''' panel as DevExpress's navigation pane shows. PaintStyleKind, ShowIcons, OptionsNavPane,
    ''' NavigationPaneMaxVisibleGroups and each group's Expanded, GroupClientHeight, GroupStyle and
    ''' ShowIcons are stored but never read.
    ''' </summary>
    Public Enum NavBarViewKind
        [Default]
        NavigationPane
    End Enum

    Public Enum NavBarGroupStyle
        [Default]
        ControlContainer
    End Enum

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
        Public Property ShowOverflowPanel As Boolean = True
    End Class

    ''' <summary>The controls of a group.</summary>
    Public Class NavBarGroupControlContainer
        Inherits Panel

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class NavBarGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property Expanded As Boolean
        Public Property GroupClientHeight As Integer
        Public Property GroupStyle As NavBarGroupStyle
        Public Property ShowIcons As DefaultBoolean
    End Class

    Public Class NavBarGroupCollection
        Inherits Collection(Of NavBarGroup)

        Public Sub AddRange(ByVal groups() As NavBarGroup)
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    ''' <summary>Shows the active group: its caption on top and its container filling the rest.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly captionLabel As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private fActiveGroup As NavBarGroup

        Public Sub New()
            captionLabel.Font = New Font(Font, FontStyle.Bold)
            Controls.Add(captionLabel)
        End Sub

        Public ReadOnly Property Groups As New NavBarGroupCollection
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane
        Public Property NavigationPaneMaxVisibleGroups As Integer
        Public Property PaintStyleKind As NavBarViewKind
        Public Property ShowIcons As DefaultBoolean

        Public Property ActiveGroup As NavBarGroup
            Get
                Return fActiveGroup
            End Get
            Set(value As NavBarGroup)
                fActiveGroup = value
                ShowActiveGroup()
            End Set
        End Property

        Private Sub ShowActiveGroup()
            captionLabel.Text = If(fActiveGroup Is Nothing, "", fActiveGroup.Caption)
            For Each c In Controls.OfType(Of NavBarGroupControlContainer)()
                c.Dock = DockStyle.Fill
                c.Visible = fActiveGroup IsNot Nothing AndAlso fActiveGroup.ControlContainer Is c
                c.BringToFront()
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowActiveGroup()
            ResumeLayout()
        End Sub
    End Class

End Namespace
