' Stands in for DevExpress WinForms (DevExpress.XtraEditors.Controls), which is not to be had here:
' editor buttons, lookup columns, radio items, the editors' event arguments and enums.
Imports DevExpress.Utils

Namespace XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Combo
        DropDown
        Ellipsis
        Delete
        Clear
        Close
        OK
        Plus
        Redo
        Up
        Search
        Reload
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
        AutoSearch
        AutoSuggest
    End Enum

    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Enum PictureSizeMode
        Clip
        Zoom
    End Enum

    Public Enum FilterButtonShowMode
        Button
    End Enum

    Public Enum ExceptionMode
        DisplayError
        NoAction
    End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property EnableTransparency As Boolean = True
        Public Property Location As ImageLocation = ImageLocation.MiddleCenter
    End Class

    ''' <summary>
    ''' A button at the side of a ButtonEdit. Kind decides what it shows (and, for Combo and DropDown,
    ''' that it opens the popup); a Glyph button shows its Caption or image.
    ''' </summary>
    Public Class EditorButton
        Friend Owner As EditorButtonCollection
        Private fVisible As Boolean = True
        Private fEnabled As Boolean = True
        Private fCaption As String = ""

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer,
                       ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean,
                       ByVal imageOptions As EditorButtonImageOptions, ByVal shortcut As KeyShortcut,
                       ByVal appearance As SerializableAppearanceObject, ByVal appearanceHovered As SerializableAppearanceObject,
                       ByVal appearancePressed As SerializableAppearanceObject, ByVal appearanceDisabled As SerializableAppearanceObject,
                       ByVal toolTip As String, ByVal tag As Object, ByVal superTip As SuperToolTip, ByVal toolTipAnchor As ToolTipAnchor)
            ' This stub drops the appearanceHovered, appearancePressed, appearanceDisabled and
            ' toolTipAnchor arguments, and a button built here keeps no value for them. In
            ' DevExpress, the button keeps them in its AppearanceHovered, AppearancePressed,
            ' AppearanceDisabled and ToolTipAnchor properties.
            Me.Kind = kind
            fCaption = caption
            Me.Width = width
            fEnabled = enabled
            fVisible = visible
            Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance = appearance
            Me.ToolTip = toolTip
            Me.Tag = tag
            Me.SuperTip = superTip
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer,
                       ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean,
                       ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As KeyShortcut,
                       ByVal appearance As SerializableAppearanceObject, ByVal toolTip As String, ByVal tag As Object,
                       ByVal superTip As SuperToolTip, ByVal enableImageTransparency As Boolean)
            Me.New(kind, caption, width, enabled, visible, isLeft,
                   New EditorButtonImageOptions With {.Image = image, .Location = imageLocation, .EnableTransparency = enableImageTransparency},
                   shortcut, appearance, Nothing, Nothing, Nothing, toolTip, tag, superTip, ToolTipAnchor.Default)
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Width As Integer = -1
        ''' <summary>
        ''' In this stub, IsLeft and Shortcut are Friend, so only the constructor or code in the
        ''' same assembly can set them. In DevExpress, both are public properties of the button.
        ''' </summary>
        Friend Property IsLeft As Boolean
        Friend Property Shortcut As KeyShortcut
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property Appearance As New SerializableAppearanceObject

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value
                Owner?.OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value
                Owner?.OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(value As Boolean)
                fEnabled = value
                Owner?.OnChanged()
            End Set
        End Property

        ''' <summary>The button's place in its collection.</summary>
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.IndexOf(Me))
            End Get
        End Property

        ''' <summary>The text the button shows: its caption, or a sign for its kind.</summary>
        Friend Function GetDisplayText() As String
            If fCaption <> "" Then Return fCaption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown : Return "v"
                Case ButtonPredefines.Up : Return "^"
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Delete, ButtonPredefines.Close : Return "x"
                Case ButtonPredefines.Clear : Return "C"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Redo, ButtonPredefines.Reload : Return "R"
                Case ButtonPredefines.Search : Return "?"
                Case Else : Return ""
            End Select
        End Function

        ''' <summary>Combo and DropDown buttons open the editor's popup.</summary>
        Friend ReadOnly Property OpensPopup As Boolean
            Get
                Return Kind = ButtonPredefines.Combo OrElse Kind = ButtonPredefines.DropDown
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditorButton)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As EditorButton)
            item.Owner = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A column of a LookUpEdit's popup: the data field it shows, its caption and width.</summary>
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal width As Integer, ByVal caption As String)
            Me.FieldName = fieldName
            Me.Width = width
            Me.Caption = caption
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer,
                       ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean,
                       ByVal alignment As HorzAlignment, ByVal sortOrder As Data.ColumnSortOrder, ByVal allowSort As DefaultBoolean)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
            Me.SortOrder = sortOrder
            Me.AllowSort = allowSort
        End Sub

        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Friend Property Alignment As HorzAlignment
        Public Property SortOrder As Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean

        Friend Function GetDisplayText(ByVal value As Object) As String
            Return New FormatInfo With {.FormatType = FormatType, .FormatString = FormatString}.GetDisplayText(value)
        End Function
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)

        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c In columns
                Add(c)
            Next
        End Sub

        ''' <summary>The column that shows the named field, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class RadioGroupItem
        Friend Owner As RadioGroupItemCollection
        Private fDescription As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            fDescription = description
        End Sub

        Public Property Value As Object

        Public Property Description As String
            Get
                Return fDescription
            End Get
            Set(value As String)
                fDescription = value
                Owner?.OnChanged()
            End Set
        End Property
    End Class

    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal items() As RadioGroupItem)
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RadioGroupItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As RadioGroupItem)
            item.Owner = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The items of a ComboBoxEdit's list.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        ''' <summary>The settings that hold the list; a change is reported as coming from their editor.</summary>
        Friend Owner As Repository.RepositoryItem

        Public Event CollectionChanged As CollectionChangeEventHandler

        Private ReadOnly Property Sender As Object
            Get
                If Owner IsNot Nothing AndAlso Owner.OwnerEdit IsNot Nothing Then Return Owner.OwnerEdit
                Return Me
            End Get
        End Property

        Public Sub AddRange(ByVal items() As Object)
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Sender, New CollectionChangeEventArgs(CollectionChangeAction.Add, item))
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent CollectionChanged(Sender, New CollectionChangeEventArgs(CollectionChangeAction.Refresh, item))
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Sender, New CollectionChangeEventArgs(CollectionChangeAction.Remove, item))
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Sender, New CollectionChangeEventArgs(CollectionChangeAction.Refresh, Nothing))
        End Sub
    End Class

#Region "Event arguments"

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    ''' <summary>Text typed into a lookup that matches none of its rows.</summary>
    Public Class ProcessNewValueEventArgs
        Inherits EventArgs

        Public Sub New(ByVal displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub

        Friend Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ProcessNewValueEventHandler(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)

    ''' <summary>An up or down key (or wheel turn) on an editor; Handled keeps the value as it is.</summary>
    Public Class SpinEventArgs
        Inherits EventArgs

        Public Sub New(ByVal isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub

        Friend ReadOnly Property IsSpinUp As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SpinEventHandler(ByVal sender As Object, ByVal e As SpinEventArgs)

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(ByVal value As Object, ByVal displayText As String)
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomDisplayTextEventHandler(ByVal sender As Object, ByVal e As CustomDisplayTextEventArgs)

    ''' <summary>An editor's value being checked before it is taken (as the grid asks its handlers).</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs)

    ''' <summary>
    ''' A day that the popup calendar of a DateEdit is about to draw. A handler may change Appearance
    ''' (the day is then drawn with those colours and font) or draw the day itself and set Handled.
    ''' </summary>
    Public Class CalendarDayDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal [date] As Date, ByVal graphics As Graphics, ByVal bounds As Rectangle, ByVal selected As Boolean)
            Me.Date = [date]
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Selected = selected
        End Sub

        Public ReadOnly Property [Date] As Date
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Friend ReadOnly Property Selected As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub CalendarDayDrawEventHandler(ByVal sender As Object, ByVal e As CalendarDayDrawEventArgs)

#End Region

End Namespace
