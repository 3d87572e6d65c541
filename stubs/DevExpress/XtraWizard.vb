' Stands in for DevExpress WinForms (DevExpress.XtraWizard), which is not to be had here: a wizard of
' pages with Back, Next, Cancel and Finish buttons, over plain Windows Forms.
Namespace XtraWizard

    ''' <summary>
    ''' Pages are panels swapped inside one control with a fixed header, a button bar and system
    ''' colours, with no skins and no Help button. DevExpress draws its wizards with skins and
    ''' offers a Help button.
    ''' </summary>
    Public Enum Direction
        Forward
        Backward
    End Enum

    Public Class WizardPageEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As BaseWizardPage)
            Me.Page = page
        End Sub

        Public Property Page As BaseWizardPage
    End Class

    Public Class WizardPageChangedEventArgs
        Inherits WizardPageEventArgs

        Public Sub New(ByVal page As BaseWizardPage, ByVal direction As Direction)
            MyBase.New(page)
            Me.Direction = direction
        End Sub

        Public ReadOnly Property Direction As Direction
    End Class

    ''' <summary>The page about to be shown; Cancel keeps the current one, setting Page shows another.</summary>
    Public Class WizardPageChangingEventArgs
        Inherits WizardPageChangedEventArgs

        Public Sub New(ByVal page As BaseWizardPage, ByVal direction As Direction)
            MyBase.New(page, direction)
        End Sub

        Public Property Cancel As Boolean
    End Class

    ''' <summary>A click on Back, Next or Finish on a page; Handled stops the wizard's own step.</summary>
    Public Class WizardCommandButtonClickEventArgs
        Inherits WizardPageEventArgs

        Public Sub New(ByVal page As BaseWizardPage)
            MyBase.New(page)
        End Sub

        Public Property Handled As Boolean
    End Class

    ''' <summary>A page being left forward: Valid False (with ErrorText shown) keeps it.</summary>
    Public Class WizardPageValidatingEventArgs
        Inherits EventArgs

        Public Sub New(ByVal direction As Direction)
            Me.Direction = direction
        End Sub

        Public ReadOnly Property Direction As Direction
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub WizardPageChangedEventHandler(ByVal sender As Object, ByVal e As WizardPageChangedEventArgs)
    Public Delegate Sub WizardPageChangingEventHandler(ByVal sender As Object, ByVal e As WizardPageChangingEventArgs)
    Public Delegate Sub WizardCommandButtonClickEventHandler(ByVal sender As Object, ByVal e As WizardCommandButtonClickEventArgs)
    Public Delegate Sub WizardPageValidatingEventHandler(ByVal sender As Object, ByVal e As WizardPageValidatingEventArgs)

    ''' <summary>A page of a wizard.</summary>
    Public Class BaseWizardPage
        Inherits Panel

        Private fAllowNext As Boolean = True
        Private fAllowBack As Boolean = True

        Public Event PageValidating As WizardPageValidatingEventHandler

        Public Property AllowNext As Boolean
            Get
                Return fAllowNext
            End Get
            Set(value As Boolean)
                fAllowNext = value
                Wizard?.UpdateButtons()
            End Set
        End Property

        Public Property AllowBack As Boolean
            Get
                Return fAllowBack
            End Get
            Set(value As Boolean)
                fAllowBack = value
                Wizard?.UpdateButtons()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Wizard?.UpdateHeader()
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property Wizard As WizardControl
            Get
                Return TryCast(Parent, WizardControl)
            End Get
        End Property

        ''' <summary>Asks the PageValidating handlers whether the page may be left.</summary>
        Friend Function RaisePageValidating(ByVal direction As Direction) As WizardPageValidatingEventArgs
            Dim e As New WizardPageValidatingEventArgs(direction)
            RaiseEvent PageValidating(Me, e)
            Return e
        End Function

        ''' <summary>A page of its own look (welcome, completion) shows no header above it.</summary>
        Friend Overridable ReadOnly Property ShowsHeader As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>An inner page: the wizard shows its Text and DescriptionText above it.</summary>
    Public Class WizardPage
        Inherits BaseWizardPage

        Private fDescriptionText As String = ""

        Public Property DescriptionText As String
            Get
                Return fDescriptionText
            End Get
            Set(value As String)
                fDescriptionText = value
                Wizard?.UpdateHeader()
            End Set
        End Property
    End Class

    ''' <summary>A first or last page: its title and texts are drawn right of the wizard's image strip.</summary>
    Public MustInherit Class BaseExteriorWizardPage
        Inherits BaseWizardPage

        Friend Overrides ReadOnly Property ShowsHeader As Boolean
            Get
                Return False
            End Get
        End Property

        Friend MustOverride ReadOnly Property BodyText As String
        Public Property ProceedText As String = ""

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim left = If(Wizard Is Nothing, 0, Wizard.ImageWidth)
            If left > 0 Then e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, left, Height)
            Dim area As New Rectangle(left + 16, 16, Math.Max(0, Width - left - 32), Math.Max(0, Height - 32))
            Using titleFont As New Font(Font.FontFamily, Font.Size * 1.6F, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, titleFont, area, ForeColor, TextFormatFlags.WordBreak)
                area.Y += CInt(titleFont.Height * 2.5)
            End Using
            TextRenderer.DrawText(e.Graphics, BodyText, Font, area, ForeColor, TextFormatFlags.WordBreak)
            If ProceedText <> "" Then
                TextRenderer.DrawText(e.Graphics, ProceedText, Font, New Rectangle(area.X, Height - 40, area.Width, 24), ForeColor, TextFormatFlags.WordBreak)
            End If
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            Invalidate()
        End Sub
    End Class

    Public Class BaseWelcomeWizardPage
        Inherits BaseExteriorWizardPage

        Private fIntroductionText As String = ""

        Public Property IntroductionText As String
            Get
                Return fIntroductionText
            End Get
            Set(value As String)
                fIntroductionText = value
                Invalidate()
            End Set
        End Property

        Friend Overrides ReadOnly Property BodyText As String
            Get
                Return fIntroductionText
            End Get
        End Property
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWelcomeWizardPage
    End Class

    Public Class CompletionWizardPage
        Inherits BaseExteriorWizardPage

        Private fFinishText As String = ""

        Public Property FinishText As String
            Get
                Return fFinishText
            End Get
            Set(value As String)
                fFinishText = value
                Invalidate()
            End Set
        End Property

        Friend Overrides ReadOnly Property BodyText As String
            Get
                Return fFinishText
            End Get
        End Property
    End Class

    Public Class WizardAppearance
        Public ReadOnly Property PageTitle As New Utils.AppearanceObject
    End Class

    Public Class WizardPageCollection
        Inherits Collection(Of BaseWizardPage)

        Friend Owner As WizardControl

        Public Sub AddRange(ByVal pages() As BaseWizardPage)
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            Owner.OnPagesChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.OnPagesChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.OnPagesChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Shows one page at a time, with its title above and the buttons below. Next raises NextClick,
    ''' then (unless handled) asks the page's PageValidating handlers, then SelectedPageChanging (which
    ''' may cancel), shows the next page and raises SelectedPageChanged; Back does the same backwards.
    ''' Finish raises FinishClick and, unless it is cancelled, closes the form when that form is shown
    ''' modally (a form that is not modal closes itself); Cancel closes the form.
    ''' </summary>
    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly header As New Panel With {.Dock = DockStyle.Top, .Height = 64, .BackColor = SystemColors.Window}
        Private ReadOnly headerTitle As New Label With {.Location = New Point(16, 10), .AutoSize = True}
        Private ReadOnly headerDescription As New Label With {.Location = New Point(32, 32), .AutoSize = True}
        Private ReadOnly buttonBar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 44, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(8)}
        Private ReadOnly cancelButton As New Button With {.Text = "Cancel", .Width = 80}
        Private ReadOnly finishButton As New Button With {.Text = "Finish", .Width = 80}
        Private ReadOnly nextButton As New Button With {.Text = "Next >", .Width = 80}
        Private ReadOnly backButton As New Button With {.Text = "< Back", .Width = 80}
        Private fSelectedPage As BaseWizardPage

        Public Sub New()
            Pages = New WizardPageCollection With {.Owner = Me}
            headerTitle.Font = New Font(Font, FontStyle.Bold)
            ' Only the font of PageTitle reaches the header title; its colours and other
            ' appearance settings are ignored, unlike DevExpress.
            AddHandler Appearance.PageTitle.Changed, Sub() If Appearance.PageTitle.Font IsNot Nothing Then headerTitle.Font = Appearance.PageTitle.Font
            header.Controls.AddRange({headerTitle, headerDescription})
            buttonBar.Controls.AddRange({cancelButton, finishButton, nextButton, backButton})
            Controls.Add(header)
            Controls.Add(buttonBar)
            AddHandler nextButton.Click, Sub() OnNext()
            AddHandler backButton.Click, Sub() OnBack()
            AddHandler finishButton.Click, Sub() OnFinish()
            AddHandler cancelButton.Click, Sub() OnCancel()
        End Sub

        Public ReadOnly Property Pages As WizardPageCollection
        ''' <summary>
        ''' UseAcceptButton and UseCancelButton are stored but never read. The Next or Finish and
        ''' Cancel buttons are not made the form's accept and cancel buttons as in DevExpress, so
        ''' Enter and Escape do not press them.
        ''' </summary>
        Public Property UseAcceptButton As Boolean = True
        Public Property UseCancelButton As Boolean = True
        ''' <summary>
        ''' Exterior pages only paint a plain ActiveCaption strip this wide; there is no wizard
        ''' image to draw in it, as DevExpress draws.
        ''' </summary>
        Public Property ImageWidth As Integer = 0
        Public ReadOnly Property Appearance As New WizardAppearance

        ''' <summary>The image at the right of the page header.</summary>
        Public Property HeaderImage As Image
            Get
                Return header.BackgroundImage
            End Get
            Set(value As Image)
                header.BackgroundImage = value
                header.BackgroundImageLayout = ImageLayout.None
            End Set
        End Property

        Public Property NextText As String
            Get
                Return nextButton.Text
            End Get
            Set(value As String)
                nextButton.Text = value
            End Set
        End Property

        Public Property PreviousText As String
            Get
                Return backButton.Text
            End Get
            Set(value As String)
                backButton.Text = value
            End Set
        End Property

        Public Property CancelText As String
            Get
                Return cancelButton.Text
            End Get
            Set(value As String)
                cancelButton.Text = value
            End Set
        End Property

        Public Property FinishText As String
            Get
                Return finishButton.Text
            End Get
            Set(value As String)
                finishButton.Text = value
            End Set
        End Property

        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event SelectedPageChanged As WizardPageChangedEventHandler

        Public Property SelectedPage As BaseWizardPage
            Get
                Return fSelectedPage
            End Get
            Set(value As BaseWizardPage)
                If value Is Nothing OrElse value Is fSelectedPage Then Return
                ChangePage(value, If(Pages.IndexOf(value) < Pages.IndexOf(fSelectedPage), Direction.Backward, Direction.Forward))
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(fSelectedPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Pages.Count Then SelectedPage = Pages(value)
            End Set
        End Property

        ''' <summary>Raises SelectedPageChanging and, unless it is cancelled, shows the page.</summary>
        Private Sub ChangePage(ByVal page As BaseWizardPage, ByVal direction As Direction)
            Dim previous = fSelectedPage
            If previous IsNot Nothing Then
                Dim changing As New WizardPageChangingEventArgs(page, direction)
                RaiseEvent SelectedPageChanging(Me, changing)
                If changing.Cancel OrElse changing.Page Is Nothing Then Return
                page = changing.Page
            End If
            ShowPage(page)
            If previous IsNot Nothing Then RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(page, direction))
        End Sub

        Private Sub ShowPage(ByVal page As BaseWizardPage)
            fSelectedPage = page
            For Each p In Pages
                p.Visible = p Is page
            Next
            UpdateHeader()
            UpdateButtons()
        End Sub

        Friend Sub OnPagesChanged()
            If fSelectedPage Is Nothing OrElse Not Pages.Contains(fSelectedPage) Then
                If Pages.Count > 0 Then ShowPage(Pages(0)) Else fSelectedPage = Nothing
            Else
                ShowPage(fSelectedPage)
            End If
        End Sub

        Friend Sub UpdateHeader()
            header.Visible = fSelectedPage IsNot Nothing AndAlso fSelectedPage.ShowsHeader
            If fSelectedPage Is Nothing Then Return
            headerTitle.Text = fSelectedPage.Text
            Dim inner = TryCast(fSelectedPage, WizardPage)
            headerDescription.Text = If(inner Is Nothing, "", inner.DescriptionText)
        End Sub

        Friend Sub UpdateButtons()
            Dim index = SelectedPageIndex
            Dim last = index = Pages.Count - 1
            backButton.Enabled = index > 0 AndAlso fSelectedPage.AllowBack
            nextButton.Visible = Not last
            nextButton.Enabled = fSelectedPage IsNot Nothing AndAlso fSelectedPage.AllowNext
            finishButton.Visible = last
        End Sub

        Private Sub OnNext()
            If fSelectedPage Is Nothing Then Return
            Dim e As New WizardCommandButtonClickEventArgs(fSelectedPage)
            RaiseEvent NextClick(Me, e)
            If e.Handled Then Return
            Dim index = SelectedPageIndex
            If index < 0 OrElse index >= Pages.Count - 1 Then Return
            Dim validating = fSelectedPage.RaisePageValidating(Direction.Forward)
            If Not validating.Valid Then
                If validating.ErrorText <> "" Then MessageBox.Show(validating.ErrorText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            ChangePage(Pages(index + 1), Direction.Forward)
        End Sub

        Private Sub OnBack()
            If fSelectedPage Is Nothing Then Return
            Dim e As New WizardCommandButtonClickEventArgs(fSelectedPage)
            RaiseEvent PrevClick(Me, e)
            If e.Handled Then Return
            Dim index = SelectedPageIndex
            If index > 0 Then ChangePage(Pages(index - 1), Direction.Backward)
        End Sub

        Private Sub OnFinish()
            Dim e As New CancelEventArgs
            RaiseEvent FinishClick(Me, e)
            If Not e.Cancel AndAlso FindForm()?.Modal Then FindForm().Close()
        End Sub

        ''' <summary>
        ''' The form closes at once; DevExpress's wizard raises CancelClick first, and this stub has
        ''' no such event.
        ''' </summary>
        Private Sub OnCancel()
            FindForm()?.Close()
        End Sub

        ''' <summary>A page put on the wizard fills the room between the header and the buttons.</summary>
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is BaseWizardPage Then
                e.Control.Dock = DockStyle.Fill
                e.Control.BringToFront()
                e.Control.Visible = e.Control Is fSelectedPage
            End If
        End Sub

        ''' <summary>A wizard whose size the designer already gave lays out its header, buttons and page when it is first shown.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

End Namespace
