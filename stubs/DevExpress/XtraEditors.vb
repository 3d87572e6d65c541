' Stands in for DevExpress WinForms (DevExpress.XtraEditors), which is not to be had here: forms,
' containers, labels, buttons and the data editors, over plain Windows Forms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace XtraEditors

    Public Enum ImageLocation
        [Default]
        MiddleCenter
        MiddleLeft
        TopCenter
    End Enum

    Public Enum ImageAlignToText
        None
        LeftCenter
        TopCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Vertical
    End Enum

#Region "Forms and containers"

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            IconOptions = New FormIconOptions With {.Owner = Me}
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        ''' <summary>
        ''' The form never reads LookAndFeel, so its settings change nothing here, unlike
        ''' DevExpress, where they choose the skin or style the form is painted in.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As FormIconOptions
    End Class

    ''' <summary>The icon of a form's title bar.</summary>
    Public Class FormIconOptions
        Friend Owner As Form
        Private fImage As Image

        Public Property Icon As Icon
            Get
                Return Owner.Icon
            End Get
            Set(value As Icon)
                Owner.Icon = value
            End Set
        End Property

        Public Property ShowIcon As Boolean
            Get
                Return Owner.ShowIcon
            End Get
            Set(value As Boolean)
                Owner.ShowIcon = value
            End Set
        End Property

        ''' <summary>An image as the icon.</summary>
        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value
                Dim bitmap = TryCast(value, Bitmap)
                If bitmap IsNot Nothing Then Owner.Icon = Drawing.Icon.FromHandle(bitmap.GetHicon())
            End Set
        End Property
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
    End Class

    ''' <summary>A container that scrolls to show the controls outside its bounds.</summary>
    Public Class XtraScrollableControl
        Inherits ScrollableControl

        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    ''' <summary>
    ''' Each overload shows the standard Windows Forms message box, unlike DevExpress, whose
    ''' XtraMessageBox draws its own box in the application's skin.
    ''' </summary>
    Public Class XtraMessageBox
        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>A box with a caption bar around its controls.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub New()
            AddHandler AppearanceCaption.Changed, Sub() AppearanceCaption.ApplyTo(Me)
        End Sub

        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property FireScrollEventOnMouseWheel As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private fBorderStyle As BorderStyles

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As BorderStyles)
                fBorderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class SplitContainerControl
        Inherits SplitContainer

        ''' <summary>True: the two panels side by side; False: one above the other.</summary>
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        ''' <summary>The size of the first panel.</summary>
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                SplitterDistance = value
            End Set
        End Property
    End Class

#End Region

#Region "Labels and buttons"

    Public Class LabelControl
        Inherits Label

        Private fAutoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        ''' <summary>Where the image sits against the text (LeftCenter: before it).</summary>
        Public Property ImageAlignToText As ImageAlignToText

        ''' <summary>Default sizes the label to its text; None and Vertical keep the width and wrap.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return fAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                fAutoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Default
            End Set
        End Property

        Private Sub ApplyAppearance(ByVal sender As Object, ByVal e As EventArgs)
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.TextOptions.ToContentAlignment()
            If Appearance.Image IsNot Nothing Then
                Image = Appearance.Image
                ImageAlign = If(ImageAlignToText = ImageAlignToText.LeftCenter, ContentAlignment.MiddleLeft, Appearance.ImageAlign)
                If ImageAlignToText = ImageAlignToText.LeftCenter Then Padding = New Padding(Image.Width + 2, 0, 0, 0)
            End If
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Friend Owner As SimpleButton
        Private fImage As Image
        Private fLocation As ImageLocation
        Private fImageToTextAlignment As ImageAlignToText

        ''' <summary>
        ''' ImageList and ImageIndex are only stored, and ApplyImageOptions takes the button's image
        ''' from Image alone, unlike DevExpress, which shows the ImageList's image at ImageIndex
        ''' when no Image is set.
        ''' </summary>
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value
                Owner?.ApplyImageOptions()
            End Set
        End Property

        Public Property Location As ImageLocation
            Get
                Return fLocation
            End Get
            Set(value As ImageLocation)
                fLocation = value
                Owner?.ApplyImageOptions()
            End Set
        End Property

        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return fImageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                fImageToTextAlignment = value
                Owner?.ApplyImageOptions()
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Private fSuperTip As SuperToolTip

        Public Sub New()
            ImageOptions.Owner = Me
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property ToolTipIconType As ToolTipIconType
        Private fToolTip As String = ""

        Public Property ToolTip As String
            Get
                Return fToolTip
            End Get
            Set(value As String)
                fToolTip = value
                If fSuperTip Is Nothing Then SuperTips.Attach(Me, value)
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return fSuperTip
            End Get
            Set(value As SuperToolTip)
                fSuperTip = value
                SuperTips.Attach(Me, value)
            End Set
        End Property

        ''' <summary>The image sits where ImageOptions put it: alone, left of the text, or above it.</summary>
        Friend Sub ApplyImageOptions()
            Image = ImageOptions.Image
            Dim above = ImageOptions.Location = ImageLocation.TopCenter OrElse ImageOptions.ImageToTextAlignment = ImageAlignToText.TopCenter
            Dim before = ImageOptions.Location = ImageLocation.MiddleLeft OrElse ImageOptions.ImageToTextAlignment = ImageAlignToText.LeftCenter
            TextImageRelation = If(above, TextImageRelation.ImageAboveText, If(before, TextImageRelation.ImageBeforeText, TextImageRelation.Overlay))
            ImageAlign = If(above, ContentAlignment.TopCenter, If(before, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter))
        End Sub
    End Class

    ''' <summary>A button that stays down when clicked and comes up on the next click.</summary>
    Public Class CheckButton
        Inherits SimpleButton

        Private fChecked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return fChecked
            End Get
            Set(value As Boolean)
                If fChecked = value Then Return
                fChecked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                BackColor = If(value, SystemColors.ControlDark, SystemColors.Control)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

#End Region

#Region "Editors"

    ''' <summary>
    ''' An editor: a value (EditValue) that the control shows as text and the user edits, with its
    ''' settings in Properties. The editor is a frame around one plain control (the inner control),
    ''' whose mouse, key and focus events it raises as its own.
    ''' </summary>
    Public Class BaseEdit
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly fProperties As RepositoryItem
        Private fEditValue As Object
        Private fSuperTip As SuperToolTip
        Private fInner As Control
        Private initializing As Boolean

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            fProperties = CreateRepositoryItem()
            fProperties.OwnerEdit = Me
            AddHandler fProperties.PropertiesChanged, Sub() If Not initializing Then OnPropertiesChanged()
        End Sub

        Friend Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Public Event EditValueChanged As EventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return fProperties
            End Get
        End Property

        Private fToolTip As String = ""

        Public Property ToolTipTitle As String
        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return fToolTip
            End Get
            Set(value As String)
                fToolTip = value
                If fSuperTip Is Nothing Then
                    SuperTips.Attach(Me, value)
                    If fInner IsNot Nothing Then SuperTips.Attach(fInner, value)
                End If
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return fSuperTip
            End Get
            Set(value As SuperToolTip)
                fSuperTip = value
                SuperTips.Attach(Me, value)
                If fInner IsNot Nothing Then SuperTips.Attach(fInner, value)
            End Set
        End Property

        ''' <summary>The value; setting another raises EditValueChanged and shows it.</summary>
        Public Overridable Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        Friend Sub SetEditValue(ByVal value As Object, ByVal show As Boolean)
            Dim changed = Not Equals(fEditValue, value)
            fEditValue = value
            If show Then UpdateDisplay()
            If changed Then OnEditValueChanged()
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The text a value shows, as the settings and the CustomDisplayText handlers make it.</summary>
        Friend Function GetDisplayText(ByVal value As Object) As String
            Dim e As New CustomDisplayTextEventArgs(value, fProperties.GetDisplayText(value))
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function

        ''' <summary>Shows the value anew.</summary>
        Friend Overridable Sub UpdateDisplay()
        End Sub

        ''' <summary>Shows settings that changed.</summary>
        Friend Overridable Sub OnPropertiesChanged()
            fProperties.Appearance.ApplyTo(If(fInner, Me))
            UpdateDisplay()
        End Sub

        ''' <summary>The plain control inside the frame.</summary>
        Friend Property Inner As Control
            Get
                Return fInner
            End Get
            Set(value As Control)
                fInner = value
                AddHandler value.Click, Sub(s, e) OnClick(e)
                AddHandler value.DoubleClick, Sub(s, e) OnDoubleClick(e)
                AddHandler value.MouseClick, Sub(s, e) OnMouseClick(e)
                AddHandler value.MouseDown, Sub(s, e) OnMouseDown(e)
                AddHandler value.MouseUp, Sub(s, e) OnMouseUp(e)
                AddHandler value.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler value.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler value.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler value.GotFocus, Sub(s, e) OnGotFocus(e)
                AddHandler value.LostFocus, Sub(s, e) OnLostFocus(e)
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            Return If(fInner Is Nothing, MyBase.Focus(), fInner.Focus())
        End Function

        ''' <summary>The colours are those of the settings' appearance, which the inner control shows.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
                fProperties.Appearance.BackColor = value
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
                fProperties.Appearance.ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            OnPropertiesChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>An editor of a line of text: EditValue follows the text as it is typed.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Friend ReadOnly TextBox As TextBox
        Private updatingText As Boolean

        Public Sub New()
            TextBox = CreateTextBox()
            TextBox.Dock = DockStyle.Fill
            Controls.Add(TextBox)
            Inner = TextBox
            Size = New Size(100, 20)
            AddHandler TextBox.TextChanged, AddressOf TextBox_TextChanged
            AddHandler TextBox.Leave, Sub() CommitText()
            AddHandler TextBox.KeyDown, AddressOf TextBox_KeyDown
            AddHandler TextBox.MouseWheel, Sub(s, e) RaiseSpin(e.Delta > 0)
        End Sub

        Friend Overridable Function CreateTextBox() As TextBox
            Return New TextBox
        End Function

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        ''' <summary>An up or down key or a wheel turn; handlers may set Handled to stop the editor's own step.</summary>
        Public Event Spin As SpinEventHandler

        Public Overrides Property Text As String
            Get
                Return TextBox.Text
            End Get
            Set(value As String)
                SetText(value)
            End Set
        End Property

        ''' <summary>Text set by code: the editor takes it as its value.</summary>
        Friend Overridable Sub SetText(ByVal value As String)
            SetEditValue(ParseText(value), True)
        End Sub

        ''' <summary>
        ''' The value that typed text stands for: with a numeric mask a number (the value so far while the
        ''' text is not yet one, as a leading minus), else the text.
        ''' </summary>
        Friend Overridable Function ParseText(ByVal text As String) As Object
            ' A mask here only decides how the text becomes a value: a Numeric mask parses it, and
            ' any other mask type keeps the text as typed. No key is ever blocked, unlike
            ' DevExpress, whose masks stop the user typing text that does not fit the mask.
            If Properties.Mask.MaskType = Mask.MaskType.Numeric Then
                If text = "" Then Return Nothing
                Dim number As Decimal
                If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then Return number
                Return EditValue
            End If
            Return text
        End Function

        ''' <summary>Whether typing changes EditValue at once (else when the text is committed).</summary>
        Friend Overridable ReadOnly Property ParsesWhileTyping As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Takes the typed text as the value and shows it formatted: on Enter and when the editor is left.</summary>
        Friend Overridable Sub CommitText()
            If Not ParsesWhileTyping Then SetEditValue(ParseText(TextBox.Text), False)
            UpdateDisplay()
        End Sub

        Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If updatingText Then Return
            If ParsesWhileTyping Then SetEditValue(ParseText(TextBox.Text), False)
            OnTextChanged(e)
        End Sub

        Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.Handled Then Return
            Select Case e.KeyCode
                Case Keys.Enter
                    CommitText()
                    If EnterMoveNextControl AndAlso Parent IsNot Nothing Then Parent.SelectNextControl(Me, True, True, True, True)
                Case Keys.Up, Keys.Down
                    If Not e.Alt AndAlso RaiseSpin(e.KeyCode = Keys.Up) Then e.Handled = True
            End Select
        End Sub

        ''' <summary>Raises Spin and, unless a handler took it, steps the value; True when stepped.</summary>
        Friend Function RaiseSpin(ByVal isUp As Boolean) As Boolean
            Dim e As New SpinEventArgs(isUp)
            RaiseEvent Spin(Me, e)
            If e.Handled Then Return True
            Return DoSpin(isUp)
        End Function

        Friend Overridable Function DoSpin(ByVal isUp As Boolean) As Boolean
            Return False
        End Function

        ''' <summary>Puts the text of the value in the box (the display text when the box is not being edited).</summary>
        Friend Overrides Sub UpdateDisplay()
            ShowText(GetDisplayText(EditValue))
        End Sub

        Friend Sub ShowText(ByVal value As String)
            If TextBox.Text = value Then Return
            updatingText = True
            Try
                TextBox.Text = value
            Finally
                updatingText = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        Friend Overrides Sub OnPropertiesChanged()
            TextBox.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            TextBox.ReadOnly = Properties.ReadOnly
            TextBox.TextAlign = Properties.Appearance.TextOptions.ToHorizontalAlignment()
            TextBox.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.Fixed3D)
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Friend Overrides Function CreateTextBox() As TextBox
            Return New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}
        End Function

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Friend Overrides Sub OnPropertiesChanged()
            TextBox.ScrollBars = Properties.ScrollBars
            TextBox.WordWrap = Properties.WordWrap
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>A text editor with buttons at its side; a click raises ButtonPressed, then ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private buttonsChanged As Boolean = True
        Private ReadOnly buttonBar As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Padding = Padding.Empty, .Margin = Padding.Empty}
        Private ReadOnly leftButtonBar As New FlowLayoutPanel With {.Dock = DockStyle.Left, .AutoSize = True, .WrapContents = False, .Padding = Padding.Empty, .Margin = Padding.Empty}

        Public Sub New()
            Controls.Add(buttonBar)
            Controls.Add(leftButtonBar)
            AddHandler TextBox.KeyDown, AddressOf ShortcutKeyDown
            AddHandler Properties.Buttons.Changed, Sub() buttonsChanged = True
        End Sub

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ''' <summary>Presses a button as a click on it does.</summary>
        Friend Sub PerformButtonClick(ByVal button As EditorButton)
            If Not Enabled OrElse Not button.Enabled Then Return
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            Properties.RaiseButtonPressed(Me, e)
            OnButtonPressedDefault(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        ''' <summary>What a button does after its ButtonPressed handlers ran.</summary>
        Friend Overridable Sub OnButtonPressedDefault(ByVal button As EditorButton)
        End Sub

        Private Sub ShortcutKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            For Each b In Properties.Buttons
                If b.Shortcut IsNot Nothing AndAlso b.Shortcut.Key <> Keys.None AndAlso b.Shortcut.Key = e.KeyData Then
                    PerformButtonClick(b)
                    e.Handled = True
                    Return
                End If
            Next
        End Sub

        Friend Overrides Sub OnPropertiesChanged()
            If buttonsChanged Then ShowButtons()
            MyBase.OnPropertiesChanged()
            If Properties.TextEditStyle <> TextEditStyles.Standard Then TextBox.ReadOnly = True
        End Sub

        ''' <summary>Puts a plain button at the side for each visible editor button; a popup editor that sets none has its Combo button.</summary>
        Private Sub ShowButtons()
            buttonsChanged = False
            For Each old In buttonBar.Controls.Cast(Of Control)().Concat(leftButtonBar.Controls.Cast(Of Control)()).ToList()
                old.Dispose()
            Next
            Dim buttonHeight = Math.Max(TextBox.Height, 18)
            For Each editorButton In If(Properties.Buttons.Count = 0 AndAlso TypeOf Properties Is XtraEditors.Properties.PopupBaseProperties, {New EditorButton(ButtonPredefines.Combo)}, Properties.Buttons.ToArray())
                If Not editorButton.Visible Then Continue For
                Dim b As New EditorButtonControl With {
                    .Glyph = editorButton.GetDisplayText(), .Image = editorButton.ImageOptions.Image,
                    .Enabled = editorButton.Enabled, .TabStop = False,
                    .Margin = Padding.Empty, .Padding = Padding.Empty, .Tag = editorButton,
                    .Size = New Size(If(editorButton.Width > 0, editorButton.Width, 18), buttonHeight)}
                Dim current = editorButton
                AddHandler b.Click, Sub() PerformButtonClick(current)
                SuperTips.Attach(b, If(current.SuperTip IsNot Nothing, current.SuperTip.ToText(), current.ToolTip))
                If editorButton.IsLeft Then leftButtonBar.Controls.Add(b) Else buttonBar.Controls.Add(b)
            Next
        End Sub
    End Class

    ''' <summary>A button of a ButtonEdit: its image, or its caption or sign drawn small in the middle.</summary>
    Friend Class EditorButtonControl
        Inherits Button

        Public Property Glyph As String = ""

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Image Is Nothing Then DrawFace(e.Graphics, ClientRectangle, Glyph, Nothing, Enabled, Font)
        End Sub

        ''' <summary>Draws a button's image, or its caption or sign small, in the middle of its bounds.</summary>
        Friend Shared Sub DrawFace(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal glyph As String, ByVal image As Image, ByVal enabled As Boolean, ByVal font As Font)
            Dim glyphColor = If(enabled, SystemColors.ControlText, SystemColors.GrayText)
            Dim x = bounds.Left + bounds.Width \ 2, y = bounds.Top + bounds.Height \ 2
            If image IsNot Nothing Then
                g.DrawImage(image, x - image.Width \ 2, y - image.Height \ 2, image.Width, image.Height)
            ElseIf glyph = "v" Then
                Using b As New SolidBrush(glyphColor)
                    g.FillPolygon(b, {New Point(x - 4, y - 2), New Point(x + 4, y - 2), New Point(x, y + 2)})
                End Using
            ElseIf glyph <> "" Then
                Using glyphFont As New Font(font.FontFamily, 7.0F), b As New SolidBrush(glyphColor)
                    g.DrawString(glyph, glyphFont, b, bounds, New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                End Using
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A button editor with a popup below it: the Combo (or DropDown) button (without one, the first
    ''' button, whatever its kind), F4 and Alt+Down open it, and a click on the text opens it where
    ''' ShowDropDown says so and the text is not editable.
    ''' </summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Implements Utils.Win.IPopupControl

        Private dropDown As ToolStripDropDown

        Public Sub New()
            AddHandler TextBox.KeyDown, AddressOf PopupKeyDown
            AddHandler TextBox.Click, Sub() If ShowDropDownOn = ShowDropDown.SingleClick Then ShowPopup()
            AddHandler TextBox.DoubleClick, Sub() If ShowDropDownOn = ShowDropDown.DoubleClick Then ShowPopup()
        End Sub

        Public Shadows ReadOnly Property Properties As XtraEditors.Properties.PopupBaseProperties
            Get
                Return DirectCast(MyBase.Properties, XtraEditors.Properties.PopupBaseProperties)
            End Get
        End Property

        Public Event Popup As EventHandler

        Private ReadOnly Property ShowDropDownOn As ShowDropDown
            Get
                If Properties.TextEditStyle = TextEditStyles.Standard Then Return ShowDropDown.Never
                Return Properties.ShowDropDown
            End Get
        End Property

        Friend ReadOnly Property IsPopupOpen As Boolean
            Get
                Return dropDown IsNot Nothing AndAlso Not dropDown.IsDisposed AndAlso dropDown.Visible
            End Get
        End Property

        ''' <summary>The popup window while one is built (Nothing after it is disposed).</summary>
        Public ReadOnly Property PopupWindow As Control Implements Utils.Win.IPopupControl.PopupWindow
            Get
                If dropDown Is Nothing OrElse dropDown.IsDisposed Then Return Nothing
                Return dropDown
            End Get
        End Property

        ''' <summary>The control the popup shows (Nothing: this editor has no popup).</summary>
        Friend Overridable Function CreatePopupContent() As Control
            Return Nothing
        End Function

        ''' <summary>Fills the popup's control with what it is to show now.</summary>
        Friend Overridable Sub FillPopupContent(ByVal content As Control)
        End Sub

        Public Sub ShowPopup()
            If Not Enabled OrElse Properties.ReadOnly Then Return
            If dropDown Is Nothing OrElse dropDown.IsDisposed Then
                Dim content = CreatePopupContent()
                If content Is Nothing Then Return
                dropDown = New PopupDropDown With {.AutoClose = True, .Padding = Padding.Empty}
                ' At the top: Mono's host puts a centred control lower than the popup's top, cutting off its last row.
                Dim host As New ToolStripControlHost(content) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .ControlAlign = ContentAlignment.TopLeft}
                dropDown.Items.Add(host)
            End If
            Dim contentHost = DirectCast(dropDown.Items(0), ToolStripControlHost)
            contentHost.Control.Font = Font
            FillPopupContent(contentHost.Control)
            contentHost.Size = New Size(Math.Max(Width, Math.Max(Properties.PopupWidth, contentHost.Control.Width)), contentHost.Control.Height)
            contentHost.Control.Size = contentHost.Size
            RaiseEvent Popup(Me, EventArgs.Empty)
            dropDown.Show(Me, New Point(0, Height))
            contentHost.Control.Focus()
        End Sub

        Friend Sub ClosePopup()
            If IsPopupOpen Then dropDown.Close()
        End Sub

        ''' <summary>A value picked in the popup: it becomes the value and the popup closes.</summary>
        Friend Sub AcceptPopupValue(ByVal value As Object)
            ClosePopup()
            EditValue = value
            TextBox.Focus()
        End Sub

        ''' <summary>The button that opens the popup: a Combo or DropDown one, else the first, whatever its kind.</summary>
        Private Function PopupButton() As EditorButton
            Return If(Properties.Buttons.FirstOrDefault(Function(b) b.OpensPopup), Properties.Buttons.FirstOrDefault())
        End Function

        Friend Overrides Sub OnButtonPressedDefault(ByVal button As EditorButton)
            If (button.OpensPopup OrElse button Is PopupButton()) AndAlso Not IsPopupOpen Then ShowPopup()
        End Sub

        Private Sub PopupKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then
                Dim combo = PopupButton()
                If combo IsNot Nothing Then PerformButtonClick(combo) Else ShowPopup()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Escape Then
                ClosePopup()
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso dropDown IsNot Nothing Then dropDown.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' The popup's window. Mono's drop-down keeps the keyboard when code closes it (a pick), and a
        ''' click where it lay still counts as on it, so the box clicked there took no typing: a close
        ''' lets the keyboard go, as a click on its item does.
        ''' </summary>
        Private Class PopupDropDown
            Inherits ToolStripDropDown

            Protected Overrides Sub OnClosed(ByVal e As ToolStripDropDownClosedEventArgs)
                OnItemClicked(New ToolStripItemClickedEventArgs(Items(0)))
                MyBase.OnClosed(e)
            End Sub
        End Class
    End Class

    ''' <summary>A text editor with a list of items to pick from; EditValue is the item (or the typed text).</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private lastIndex As Integer = -1

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler

        Public Property SelectedIndex As Integer
            Get
                If EditValue Is Nothing Then Return -1
                For i = 0 To Properties.Items.Count - 1
                    If Equals(Properties.Items(i), EditValue) Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim index = SelectedIndex
            If index <> lastIndex Then
                lastIndex = index
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Friend Overrides Function DoSpin(ByVal isUp As Boolean) As Boolean
            Dim index = SelectedIndex + If(isUp, -1, 1)
            If index < 0 OrElse index >= Properties.Items.Count Then Return False
            SelectedIndex = index
            Return True
        End Function

        ''' <summary>
        ''' The popup lists the items; an item measured at no height is left out. A list box: Mono's list
        ''' view without a header shows a needless horizontal scroll bar with every vertical one.
        ''' </summary>
        Friend Overrides Function CreatePopupContent() As Control
            Dim list As New ListBox With {.BorderStyle = BorderStyle.None, .IntegralHeight = False, .FormattingEnabled = True, .BackColor = SystemColors.Window}
            AddHandler list.Format, Sub(s, e) e.Value = GetDisplayText(e.ListItem)
            AddHandler list.Click, Sub() PickFrom(list)
            AddHandler list.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then PickFrom(list)
            Return list
        End Function

        Private Sub PickFrom(ByVal list As ListBox)
            If list.SelectedIndex >= 0 Then AcceptPopupValue(list.SelectedItem)
        End Sub

        Friend Overrides Sub FillPopupContent(ByVal content As Control)
            Dim list = DirectCast(content, ListBox)
            list.BeginUpdate()
            list.Items.Clear()
            Dim selected = SelectedIndex
            Using g = list.CreateGraphics()
                For i = 0 To Properties.Items.Count - 1
                    If Properties.MeasureItemHeight(g, i, Font.Height) > 0 Then
                        list.Items.Add(Properties.Items(i))
                        If i = selected Then list.SelectedIndex = list.Items.Count - 1
                    End If
                Next
            End Using
            list.EndUpdate()
            list.Size = New Size(Math.Max(Width, Properties.PopupWidth), list.ItemHeight * Math.Max(1, Math.Min(list.Items.Count, Properties.DropDownRows)))
        End Sub
    End Class
    ''' <summary>
    ''' An editor whose value is the key (ValueMember) of a row of its DataSource and whose text is that
    ''' row's DisplayMember. Typed text that is no row's text raises ProcessNewValue when committed.
    ''' </summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Public Event ProcessNewValue As ProcessNewValueEventHandler

        Friend Overrides ReadOnly Property ParsesWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Text set by code: the row that shows it becomes the value, no text no value, else the text waits to be committed.</summary>
        Friend Overrides Sub SetText(ByVal value As String)
            Dim index = Properties.FindRowIndexByText(value)
            If index >= 0 Then
                EditValue = Properties.GetKeyValue(Properties.GetRows()(index))
            Else
                If value = "" Then EditValue = Nothing
                ShowText(value)
            End If
        End Sub

        Friend Overrides Sub CommitText()
            Dim typed = TextBox.Text
            If typed = GetDisplayText(EditValue) Then Return
            If typed = "" Then
                EditValue = Nothing
                Return
            End If
            Dim index = Properties.FindRowIndexByText(typed)
            If index >= 0 Then
                EditValue = Properties.GetKeyValue(Properties.GetRows()(index))
                Return
            End If
            Dim e As New ProcessNewValueEventArgs(typed)
            RaiseEvent ProcessNewValue(Me, e)
            Properties.RaiseProcessNewValue(Me, e)
            If e.Handled OrElse Properties.AcceptEditorTextAsNewValue = DefaultBoolean.True Then
                SetEditValue(e.DisplayValue, False)
            ElseIf Not IsPopupOpen Then
                UpdateDisplay()
            End If
        End Sub
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ''' <summary>The index of the value's row in the data source (-1: none); setting it picks that row.</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.FindRowIndexByKey(EditValue)
            End Get
            Set(value As Integer)
                Dim rows = Properties.GetRows()
                EditValue = If(value >= 0 AndAlso value < rows.Count, Properties.GetKeyValue(rows(value)), Nothing)
            End Set
        End Property

        Friend Overrides Function DoSpin(ByVal isUp As Boolean) As Boolean
            Dim index = ItemIndex + If(isUp, -1, 1)
            If index < 0 OrElse index >= Properties.GetRows().Count Then Return False
            ItemIndex = index
            Return True
        End Function

        ''' <summary>The popup is a list of the rows with the visible columns (all fields when none are set).</summary>
        Friend Overrides Function CreatePopupContent() As Control
            Dim list As New ListView With {.View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .BorderStyle = BorderStyle.None}
            AddHandler list.ItemActivate, Sub() PickFrom(list)
            AddHandler list.Click, Sub() PickFrom(list)
            Return list
        End Function

        Private Sub PickFrom(ByVal list As ListView)
            If list.SelectedItems.Count = 0 Then Return
            AcceptPopupValue(Properties.GetKeyValue(list.SelectedItems(0).Tag))
        End Sub

        Friend Overrides Sub FillPopupContent(ByVal content As Control)
            Dim list = DirectCast(content, ListView)
            list.BeginUpdate()
            list.Clear()
            Dim columns = Properties.Columns.Where(Function(c) c.Visible).ToList()
            Dim rows = Properties.GetRows()
            If columns.Count = 0 Then
                For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(Properties.DataSource)
                    columns.Add(New LookUpColumnInfo(p.Name, p.DisplayName))
                Next
            End If
            Dim totalWidth = 0
            For Each c In columns
                Dim w = If(c.Width > 20, c.Width, 80)
                list.Columns.Add(c.Caption, w)
                totalWidth += w
            Next
            Dim current = ItemIndex
            For i = 0 To rows.Count - 1
                Dim row = rows(i)
                Dim texts = columns.Select(Function(c) c.GetDisplayText(RepositoryItemLookUpEditBase.GetFieldValue(row, c.FieldName))).ToArray()
                Dim item As New ListViewItem(If(texts.Length > 0, texts(0), "")) With {.Tag = row}
                For j = 1 To texts.Length - 1
                    item.SubItems.Add(texts(j))
                Next
                list.Items.Add(item)
                If i = current Then item.Selected = True
            Next
            list.EndUpdate()
            Dim rowsShown = Math.Max(1, Math.Min(rows.Count, Properties.DropDownRows))
            Dim rowHeight = Font.Height + 4
            list.Size = New Size(Math.Max(Properties.PopupFormMinSize.Width, totalWidth + SystemInformation.VerticalScrollBarWidth + 4),
                                 Math.Max(Properties.PopupFormMinSize.Height, rowHeight + 6 + rowsShown * rowHeight))
        End Sub
    End Class

    ''' <summary>A date editor; the popup is a month calendar, and EditValue is a Date (or Nothing).</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        ''' <summary>Raised for each day the popup calendar draws; a handler may draw it and set Handled.</summary>
        Public Event DrawItem As CalendarDayDrawEventHandler

        ''' <summary>The value as a date; Date.MinValue while there is none.</summary>
        Public Property DateTime As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Friend Overrides ReadOnly Property ParsesWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overrides Function ParseText(ByVal text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim result As Date
            If Properties.ParseDate(text, result) Then Return result
            Return EditValue
        End Function

        Friend Overrides Function DoSpin(ByVal isUp As Boolean) As Boolean
            If Not TypeOf EditValue Is Date Then Return False
            DateTime = DateTime.AddDays(If(isUp, 1, -1))
            Return True
        End Function

        Friend Overrides Function CreatePopupContent() As Control
            Dim calendar As New PopupCalendar
            AddHandler calendar.DrawDay, Sub(s, e) RaiseEvent DrawItem(Me, e)
            AddHandler calendar.DayPicked, Sub(s, d) AcceptPopupValue(If(TypeOf EditValue Is Date, d.Date.Add(DateTime.TimeOfDay), d.Date))
            Return calendar
        End Function

        Friend Overrides Sub FillPopupContent(ByVal content As Control)
            Dim calendar = DirectCast(content, PopupCalendar)
            calendar.Selected = If(TypeOf EditValue Is Date, CDate(EditValue), Date.Today)
        End Sub
    End Class

    ''' <summary>A number editor; EditValue and Value are a Decimal.</summary>
    Public Class CalcEdit
        Inherits PopupBaseEdit

        ''' <summary>
        ''' No popup content is created, so ShowPopup returns without opening anything and the
        ''' drop-down button does nothing, unlike DevExpress, whose CalcEdit drops down a
        ''' calculator.
        ''' </summary>
        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        ''' <summary>The value as a number; 0 while there is none.</summary>
        Public Property Value As Decimal
            Get
                If EditValue Is Nothing OrElse IsDBNull(EditValue) Then Return 0D
                Dim number As Decimal
                If Decimal.TryParse(Convert.ToString(EditValue), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then Return number
                Return 0D
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Friend Overrides Function ParseText(ByVal text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim number As Decimal
            If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then Return number
            Return EditValue
        End Function

        Friend Overrides Function DoSpin(ByVal isUp As Boolean) As Boolean
            Value += If(isUp, 1D, -1D)
            Return True
        End Function
    End Class

    ''' <summary>A check box; EditValue is Checked (or ValueGrayed while in between).</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Implements ISupportInitialize

        Private ReadOnly fProperties As New RepositoryItemCheckEdit
        Private fSuperTip As SuperToolTip

        Public Sub New()
            AutoSize = False
            AddHandler fProperties.PropertiesChanged, Sub() ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return fProperties
            End Get
        End Property

        Public Event EditValueChanged As EventHandler

        Public Property SuperTip As SuperToolTip
            Get
                Return fSuperTip
            End Get
            Set(value As SuperToolTip)
                fSuperTip = value
                SuperTips.Attach(Me, value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return fProperties.ValueGrayed
                Return Checked
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Checked = False
                ElseIf Equals(value, fProperties.ValueGrayed) AndAlso Not TypeOf value Is Boolean Then
                    CheckState = CheckState.Indeterminate
                Else
                    Checked = CBool(value)
                End If
            End Set
        End Property

        Private lastValue As Object = False

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseIfValueChanged()
        End Sub

        Protected Overrides Sub OnCheckStateChanged(ByVal e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseIfValueChanged()
        End Sub

        Private Sub RaiseIfValueChanged()
            Dim value = EditValue
            If Equals(value, lastValue) Then Return
            lastValue = value
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The caption is the check box's text.</summary>
        Private Sub ApplyProperties()
            If fProperties.Caption <> "" Then Text = fProperties.Caption
            fProperties.Appearance.ApplyTo(Me)
            AutoCheck = Not fProperties.ReadOnly
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyProperties()
        End Sub
    End Class

    ''' <summary>A row of option buttons, one per item; EditValue is the picked item's value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly panel As New TableLayoutPanel With {.Dock = DockStyle.Fill}
        Private fSelectedIndex As Integer = -1

        Public Sub New()
            Controls.Add(panel)
            Inner = panel
        End Sub

        Friend Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler

        Public Property SelectedIndex As Integer
            Get
                Return fSelectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= Properties.Items.Count Then value = -1
                If value = fSelectedIndex Then Return
                fSelectedIndex = value
                UpdateDisplay()
                SetEditValue(If(value < 0, Nothing, Properties.Items(value).Value), False)
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                Dim item = Properties.Items.FirstOrDefault(Function(i) Equals(i.Value, value))
                If item IsNot Nothing Then
                    SelectedIndex = Properties.Items.IndexOf(item)
                Else
                    MyBase.EditValue = value
                End If
            End Set
        End Property

        Friend Overrides Sub UpdateDisplay()
            For Each b As RadioButton In panel.Controls
                b.Checked = CInt(b.Tag) = fSelectedIndex
            Next
        End Sub

        ''' <summary>Lays the items out in Columns columns, or in as many rows as the height holds.</summary>
        Friend Overrides Sub OnPropertiesChanged()
            panel.SuspendLayout()
            panel.Controls.Clear()
            panel.ColumnStyles.Clear()
            panel.RowStyles.Clear()
            Dim count = Properties.Items.Count
            Dim columns = Properties.Columns
            If columns <= 0 Then columns = CInt(Math.Ceiling(count / Math.Max(1, Height \ 22)))
            columns = Math.Max(1, Math.Min(columns, Math.Max(1, count)))
            Dim rows = CInt(Math.Ceiling(count / columns))
            panel.ColumnCount = columns
            panel.RowCount = Math.Max(1, rows)
            For c = 1 To columns
                panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / columns))
            Next
            For r = 1 To panel.RowCount
                panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / panel.RowCount))
            Next
            For i = 0 To count - 1
                Dim b As New RadioButton With {.Text = Properties.Items(i).Description, .Tag = i, .AutoCheck = False, .Dock = DockStyle.Fill, .Checked = i = fSelectedIndex}
                Dim index = i
                AddHandler b.Click, Sub() If Enabled AndAlso Not Properties.ReadOnly Then SelectedIndex = index
                panel.Controls.Add(b, i Mod columns, i \ columns)
            Next
            panel.ResumeLayout()
            panel.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>A picture box; EditValue is its image (an Image or the bytes of one).</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Implements ISupportInitialize

        Private ReadOnly fProperties As New RepositoryItemPictureEdit
        Private fEditValue As Object

        Public Sub New()
            AddHandler fProperties.PropertiesChanged, Sub() ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return fProperties
            End Get
        End Property

        Public Event EditValueChanged As EventHandler

        Private fToolTip As String = ""

        Public Property ToolTip As String
            Get
                Return fToolTip
            End Get
            Set(value As String)
                fToolTip = value
                SuperTips.Attach(Me, value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                fEditValue = value
                Dim bytes = TryCast(value, Byte())
                If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                    Image = Image.FromStream(New IO.MemoryStream(bytes))
                Else
                    Image = TryCast(value, Image)
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Properties.ShowMenu is never read, so right-clicking the picture opens no menu, unlike
        ''' DevExpress, which offers a menu to load, save, copy or paste the image while ShowMenu is
        ''' set.
        ''' </summary>
        Private Sub ApplyProperties()
            Select Case fProperties.SizeMode
                Case PictureSizeMode.Zoom : SizeMode = PictureBoxSizeMode.Zoom
                Case Else : SizeMode = PictureBoxSizeMode.Normal
            End Select
            BorderStyle = If(fProperties.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.Fixed3D)
            fProperties.Appearance.ApplyTo(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyProperties()
        End Sub
    End Class

    ''' <summary>A progress bar; EditValue is its position.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar

        Private ReadOnly fProperties As New RepositoryItemProgressBar

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return fProperties
            End Get
        End Property

        ''' <summary>
        ''' Properties.ShowTitle is never read, so no text is drawn on the bar, unlike DevExpress,
        ''' which shows a title on the bar when it is set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Minimum = fProperties.Minimum
                Maximum = fProperties.Maximum
                Me.Value = Math.Max(Minimum, Math.Min(Maximum, CInt(If(value Is Nothing OrElse IsDBNull(value), 0, value))))
            End Set
        End Property
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    ''' <summary>A list of check boxes, filled from its items or its DataSource.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private fToolTipController As ToolTipController

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public ReadOnly Property CheckedItemsCount As Integer
            Get
                Return CheckedItems.Count
            End Get
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetItem(ByVal index As Integer) As Object
            Return Items(index)
        End Function

        ''' <summary>The tooltips over the items come from this controller's handlers.</summary>
        Public Property ToolTipController As ToolTipController
            Get
                Return fToolTipController
            End Get
            Set(value As ToolTipController)
                fToolTipController = value
                value?.Attach(Me)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

#End Region

End Namespace

Namespace XtraEditors

    ''' <summary>
    ''' The month calendar in a DateEdit's popup: a header with the month and arrows to the previous and
    ''' next month, then the days in weeks from Sunday. A click (or Enter) on a day picks it.
    ''' </summary>
    Friend Class PopupCalendar
        Inherits Control

        Private Const HeaderHeight As Integer = 24
        Private Const DayNamesHeight As Integer = 18
        Private Const CellWidth As Integer = 28
        Private Const CellHeight As Integer = 20

        Private fSelected As Date = Date.Today
        Private month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)

        Public Event DrawDay As CalendarDayDrawEventHandler
        Public Event DayPicked(ByVal sender As Object, ByVal day As Date)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            Size = New Size(CellWidth * 7, HeaderHeight + DayNamesHeight + CellHeight * 6)
        End Sub

        Public Property Selected As Date
            Get
                Return fSelected
            End Get
            Set(value As Date)
                fSelected = value.Date
                month = New Date(fSelected.Year, fSelected.Month, 1)
                Invalidate()
            End Set
        End Property

        ''' <summary>The first day shown: the Sunday on or before the first of the month.</summary>
        Private ReadOnly Property FirstShown As Date
            Get
                Return month.AddDays(-CInt(month.DayOfWeek))
            End Get
        End Property

        Private Function DayBounds(ByVal index As Integer) As Rectangle
            Return New Rectangle((index Mod 7) * CellWidth, HeaderHeight + DayNamesHeight + (index \ 7) * CellHeight, CellWidth, CellHeight)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(BackColor)
            Dim centre As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            g.FillRectangle(SystemBrushes.Control, 0, 0, Width, HeaderHeight)
            g.DrawString("<", Font, SystemBrushes.ControlText, New RectangleF(0, 0, CellWidth, HeaderHeight), centre)
            g.DrawString(">", Font, SystemBrushes.ControlText, New RectangleF(Width - CellWidth, 0, CellWidth, HeaderHeight), centre)
            g.DrawString(month.ToString("MMMM yyyy"), Font, SystemBrushes.ControlText, New RectangleF(0, 0, Width, HeaderHeight), centre)
            Dim names = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            For d = 0 To 6
                g.DrawString(names(d), Font, SystemBrushes.GrayText, New RectangleF(d * CellWidth, HeaderHeight, CellWidth, DayNamesHeight), centre)
            Next
            For i = 0 To 41
                Dim day = FirstShown.AddDays(i)
                Dim bounds = DayBounds(i)
                Dim args As New CalendarDayDrawEventArgs(day, g, bounds, day = fSelected)
                RaiseEvent DrawDay(Me, args)
                If args.Handled Then Continue For
                Dim back = If(args.Appearance.BackColor <> Color.Empty, args.Appearance.BackColor, If(args.Selected, SystemColors.Highlight, BackColor))
                Dim fore = If(args.Appearance.ForeColor <> Color.Empty, args.Appearance.ForeColor,
                              If(args.Selected, SystemColors.HighlightText, If(day.Month = month.Month, ForeColor, SystemColors.GrayText)))
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, bounds)
                End Using
                If day = Date.Today Then g.DrawRectangle(Pens.Gray, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1)
                Using b As New SolidBrush(fore)
                    g.DrawString(day.Day.ToString(), If(args.Appearance.Font, Font), b, bounds, centre)
                End Using
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < HeaderHeight Then
                If e.X < CellWidth Then ShowMonth(-1)
                If e.X >= Width - CellWidth Then ShowMonth(1)
            ElseIf e.Y >= HeaderHeight + DayNamesHeight Then
                Dim index = ((e.Y - HeaderHeight - DayNamesHeight) \ CellHeight) * 7 + e.X \ CellWidth
                If index >= 0 AndAlso index < 42 Then RaiseEvent DayPicked(Me, FirstShown.AddDays(index))
            End If
        End Sub

        Private Sub ShowMonth(ByVal offset As Integer)
            month = month.AddMonths(offset)
            Invalidate()
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return True
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Left : Selected = fSelected.AddDays(-1)
                Case Keys.Right : Selected = fSelected.AddDays(1)
                Case Keys.Up : Selected = fSelected.AddDays(-7)
                Case Keys.Down : Selected = fSelected.AddDays(7)
                Case Keys.PageUp : Selected = fSelected.AddMonths(-1)
                Case Keys.PageDown : Selected = fSelected.AddMonths(1)
                Case Keys.Enter : RaiseEvent DayPicked(Me, fSelected)
            End Select
        End Sub
    End Class

End Namespace
