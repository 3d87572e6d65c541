' Stands in for DevExpress WinForms (DevExpress.XtraTab), which is not to be had here: a tab control
' whose pages can be hidden, over the plain Windows Forms TabControl.
Imports DevExpress.Utils

Namespace XtraTab

    ''' <summary>
    ''' Tabs always sit at the top, with the plain TabControl's widths and look. HeaderLocation,
    ''' HeaderOrientation, TabPageWidth, MaxTabPageWidth and the page header appearance are stored
    ''' but never applied, as DevExpress would apply them. A hidden page is taken out of the
    ''' underlying TabControl's own pages and put back in its place when it is shown again.
    ''' </summary>
    Public Enum TabHeaderLocation
        Top
        Left
    End Enum

    Public Enum TabOrientation
        [Default]
        Horizontal
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Only the new page is carried here; DevExpress's arguments also give the previous page as
        ''' PrevPage.
        ''' </summary>
        Public Sub New(ByVal page As XtraTabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Friend Owner As XtraTabControl
        Private fPageVisible As Boolean = True

        Public ReadOnly Property Appearance As New PageAppearance
        Public Property TabPageWidth As Integer
        Public Property MaxTabPageWidth As Integer

        ''' <summary>A hidden page keeps its place among the pages but shows no tab.</summary>
        Public Property PageVisible As Boolean
            Get
                Return fPageVisible
            End Get
            Set(value As Boolean)
                If fPageVisible = value Then Return
                fPageVisible = value
                Owner?.ShowVisiblePages()
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)

        Friend Owner As XtraTabControl

        Public Sub AddRange(ByVal pages() As XtraTabPage)
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XtraTabPage)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
            Owner.ShowVisiblePages()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.ShowVisiblePages()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.ShowVisiblePages()
        End Sub
    End Class

    ''' <summary>
    ''' Holds all its pages in TabPages (indexes count hidden pages too) and shows a tab for each
    ''' visible one. SelectedPageChanged tells the previous and the new page.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private previous As XtraTabPage
        Private updating As Boolean
        Private initializing As Boolean

        Public Sub New()
            TabPages = New XtraTabPageCollection With {.Owner = Me}
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso value.PageVisible Then SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property

        ''' <summary>Gives the plain tab control the visible pages, in order.</summary>
        Friend Sub ShowVisiblePages()
            updating = True
            Try
                Dim selected = SelectedTabPage
                Dim visible = TabPages.Where(Function(p) p.PageVisible).ToList()
                For Each p In MyBase.TabPages.Cast(Of TabPage)().ToList()
                    If Not visible.Contains(TryCast(p, XtraTabPage)) Then MyBase.TabPages.Remove(p)
                Next
                For i = 0 To visible.Count - 1
                    If MyBase.TabPages.IndexOf(visible(i)) <> i Then
                        MyBase.TabPages.Remove(visible(i))
                        MyBase.TabPages.Insert(i, visible(i))
                    End If
                Next
                If selected IsNot Nothing AndAlso visible.Contains(selected) Then SelectedTab = selected
            Finally
                updating = False
            End Try
            RaiseIfChanged()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not updating Then RaiseIfChanged()
        End Sub

        Private Sub RaiseIfChanged()
            Dim page = SelectedTabPage
            If page Is previous OrElse initializing Then Return
            previous = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(page))
        End Sub

        ''' <summary>Between BeginInit and EndInit (the designer's set-up) no SelectedPageChanged is raised.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            previous = SelectedTabPage
            ResumeLayout()
        End Sub
    End Class

End Namespace
