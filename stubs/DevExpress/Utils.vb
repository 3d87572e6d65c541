' Stands in for DevExpress WinForms (DevExpress.Utils), which is not to be had here: appearances,
' display formats, super tooltips and the shared enums, over plain Windows Forms.

Namespace Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    Public Enum ToolTipIconType
        None
        SuperTip
    End Enum

    ''' <summary>A key combination that presses an editor button.</summary>
    Public Class KeyShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub

        Friend ReadOnly Property Key As Keys
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject

        Private fHAlignment As HorzAlignment
        Private fWordWrap As WordWrap

        Public Property HAlignment As HorzAlignment
            Get
                Return fHAlignment
            End Get
            Set(value As HorzAlignment)
                fHAlignment = value
                Owner?.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return fWordWrap
            End Get
            Set(value As WordWrap)
                fWordWrap = value
                Owner?.OnChanged()
            End Set
        End Property

        ''' <summary>The alignment as WinForms has it, Near (left) when nothing is set.</summary>
        Friend Function ToContentAlignment() As ContentAlignment
            Select Case fHAlignment
                Case HorzAlignment.Center : Return ContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return ContentAlignment.MiddleRight
                Case Else : Return ContentAlignment.MiddleLeft
            End Select
        End Function

        Friend Function ToHorizontalAlignment() As HorizontalAlignment
            Select Case fHAlignment
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseImageAlign As Boolean
    End Class

    ''' <summary>
    ''' The look set on a control or a part of it. A control that owns one listens to Changed and
    ''' paints itself with the colours and font that are set (Color.Empty and Nothing mean "as is").
    ''' </summary>
    Public Class AppearanceObject
        Private fBackColor As Color = Color.Empty
        Private fForeColor As Color = Color.Empty
        Private fFont As Font
        Private fImage As Image
        Private fImageAlign As ContentAlignment = ContentAlignment.MiddleCenter

        Public Sub New()
            TextOptions = New TextOptions With {.Owner = Me}
        End Sub

        Friend Event Changed As EventHandler

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Property BackColor As Color
            Get
                Return fBackColor
            End Get
            Set(value As Color)
                fBackColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fForeColor
            End Get
            Set(value As Color)
                fForeColor = value
                OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return fFont
            End Get
            Set(value As Font)
                fFont = value
                OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value
                OnChanged()
            End Set
        End Property

        Public Property ImageAlign As ContentAlignment
            Get
                Return fImageAlign
            End Get
            Set(value As ContentAlignment)
                fImageAlign = value
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Gives a control the colours and font that are set here.</summary>
        Friend Sub ApplyTo(ByVal target As Control)
            If fBackColor <> Color.Empty Then
                If fBackColor.A < 255 AndAlso TypeOf target Is TextBoxBase Then
                    ' A plain text box can't be see-through: it takes the colour behind the editor.
                    If target.Parent IsNot Nothing Then target.BackColor = target.Parent.BackColor
                Else
                    target.BackColor = fBackColor
                End If
            End If
            If fForeColor <> Color.Empty Then target.ForeColor = fForeColor
            If fFont IsNot Nothing Then target.Font = fFont
        End Sub
    End Class

    ''' <summary>An appearance as a designer file keeps it for an editor button.</summary>
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>How a value is turned into text: a .NET format string for numbers and dates.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Friend Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) OrElse FormatType = FormatType.None Then Return Convert.ToString(value)
            Dim formattable = TryCast(value, IFormattable)
            If formattable Is Nothing Then Return Convert.ToString(value)
            If FormatString.Contains("{") Then Return String.Format(FormatString, value)
            Return formattable.ToString(FormatString, Nothing)
        End Function
    End Class

    ''' <summary>The surface a custom-draw handler draws on, with the brushes it asks for (disposed with it).</summary>
    Public Class GraphicsCache
        Implements IDisposable

        Private ReadOnly brushes As New List(Of Brush)

        Public Sub New(ByVal graphics As Graphics)
            Me.Graphics = graphics
        End Sub

        Public ReadOnly Property Graphics As Graphics

        ''' <summary>A brush that shades from one colour to the other across the rectangle.</summary>
        Public Function GetGradientBrush(ByVal rect As Rectangle, ByVal startColor As Color, ByVal endColor As Color, ByVal mode As Drawing2D.LinearGradientMode) As Brush
            Dim brush As New Drawing2D.LinearGradientBrush(New Rectangle(rect.X, rect.Y, Math.Max(1, rect.Width), Math.Max(1, rect.Height)), startColor, endColor, mode)
            brushes.Add(brush)
            Return brush
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each b In brushes
                b.Dispose()
            Next
            brushes.Clear()
        End Sub
    End Class

#Region "Tooltips"

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits Collection(Of ToolTipItem)
    End Class

    Public Class SuperToolTipSetupArgs
        Public ReadOnly Property Title As New ToolTipTitleItem
        Public ReadOnly Property Contents As New ToolTipItem
    End Class

    ''' <summary>A tooltip of a title and lines of text; shown as one plain tooltip.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection

        Public Sub Setup(ByVal args As SuperToolTipSetupArgs)
            Items.Clear()
            If args.Title.Text <> "" Then Items.Add(args.Title)
            If args.Contents.Text <> "" Then Items.Add(args.Contents)
        End Sub

        ''' <summary>The items' text, one line each.</summary>
        Friend Function ToText() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text).Where(Function(t) t <> ""))
        End Function
    End Class

    ''' <summary>The one WinForms tooltip that shows every control's super tooltip.</summary>
    Friend Module SuperTips
        Private ReadOnly tip As New ToolTip

        Friend Sub Attach(ByVal target As Control, ByVal superTip As SuperToolTip)
            tip.SetToolTip(target, If(superTip Is Nothing, Nothing, superTip.ToText()))
        End Sub

        Friend Sub Attach(ByVal target As Control, ByVal text As String)
            tip.SetToolTip(target, text)
        End Sub
    End Module

    Public Class ToolTipControlInfo
        Public Sub New(ByVal [object] As Object, ByVal text As String)
            Me.Object = [object]
            Me.Text = text
        End Sub

        Public ReadOnly Property [Object] As Object
        Public ReadOnly Property Text As String
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(ByVal selectedControl As Control, ByVal controlMousePosition As Point)
            Me.SelectedControl = selectedControl
            Me.ControlMousePosition = controlMousePosition
        End Sub

        Public ReadOnly Property SelectedControl As Control
        Public ReadOnly Property ControlMousePosition As Point
        Public Property Info As ToolTipControlInfo
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(ByVal sender As Object, ByVal e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' <summary>
    ''' Shows a tooltip over the controls that name it: as the mouse moves it asks its
    ''' GetActiveObjectInfo handlers what to show at that point.
    ''' </summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly tip As New ToolTip
        Private ReadOnly lastInfo As New Dictionary(Of Control, Object)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowHtmlText As Boolean

        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler

        Friend Sub Attach(ByVal target As Control)
            AddHandler target.MouseMove, AddressOf OnMouseMove
        End Sub

        Private Sub OnMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim target = DirectCast(sender, Control)
            Dim args As New ToolTipControllerGetActiveObjectInfoEventArgs(target, e.Location)
            RaiseEvent GetActiveObjectInfo(Me, args)
            Dim shown As Object = Nothing
            lastInfo.TryGetValue(target, shown)
            Dim key As Object = If(args.Info Is Nothing, Nothing, args.Info.Object)
            If Equals(key, shown) Then Return
            lastInfo(target) = key
            tip.SetToolTip(target, If(args.Info Is Nothing, Nothing, args.Info.Text))
        End Sub
    End Class

#End Region

End Namespace

Namespace Utils.Win

    ''' <summary>An editor with a popup window.</summary>
    Public Interface IPopupControl
        ReadOnly Property PopupWindow As Control
    End Interface

End Namespace
