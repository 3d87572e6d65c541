' Stands in for DevExpress WinForms (DevExpress.XtraBars), which is not to be had here: a panel docked
' at a side of its window with a caption, and a tab pane, over plain Windows Forms.
Imports DevExpress.Utils

Namespace XtraBars.Docking

    Public Enum DockingStyle
        Float
        Left
    End Enum

    Public Class DockPanelOptions
        Public Property ShowCloseButton As Boolean = True
    End Class

    ''' <summary>A panel docked at a side of its window, its caption drawn above its container.</summary>
    Public Class DockPanel
        Inherits Panel

        Private Const CaptionHeight As Integer = 22
        Private fDock As DockingStyle

        Public Sub New()
            Padding = New Padding(3, CaptionHeight + 2, 3, 3)
        End Sub

        Public Property ID As Guid
        Public ReadOnly Property Options As New DockPanelOptions
        Public Property OriginalSize As Size

        Public Shadows Property Dock As DockingStyle
            Get
                Return fDock
            End Get
            Set(value As DockingStyle)
                fDock = value
                ' Float only undocks the panel where it stands in its parent (DockStyle.None),
                ' unlike DevExpress, which moves a floating panel into a window of its own; no
                ' such window is made here.
                MyBase.Dock = If(value = DockingStyle.Left, DockStyle.Left, DockStyle.None)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is ControlContainer Then e.Control.Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The caption is only a filled band with the text; no close button is drawn, whatever
            ' Options.ShowCloseButton says, unlike DevExpress, whose caption shows one when it is
            ' True.
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, CaptionHeight)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 0, Width - 8, CaptionHeight), SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>The area of a DockPanel that holds its controls.</summary>
    Public Class ControlContainer
        Inherits Panel
    End Class

    Public Class DockPanelCollection
        Inherits Collection(Of DockPanel)

        Public Sub AddRange(ByVal panels() As DockPanel)
            For Each p In panels
                Add(p)
            Next
        End Sub
    End Class

    Public Class StringList
        Inherits List(Of String)
    End Class

    ''' <summary>Keeps the window and the panels docked on it; the panels dock themselves.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As ContainerControl
        Public ReadOnly Property RootPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New StringList

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace XtraBars.Navigation

    Public Class NavigationPageBase
        Inherits TabPage
    End Class

    ''' <summary>A page of a TabPane; its Caption is its tab's text.</summary>
    Public Class TabNavigationPage
        Inherits NavigationPageBase

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)

        Friend Owner As TabPane

        Public Sub AddRange(ByVal pages() As NavigationPageBase)
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            If Not Owner.TabPages.Contains(item) Then Owner.TabPages.Add(item)
        End Sub
    End Class

    ''' <summary>Pages with tabs, over the plain Windows Forms TabControl.</summary>
    Public Class TabPane
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Pages = New NavigationPageCollection With {.Owner = Me}
        End Sub

        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size

        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

End Namespace
