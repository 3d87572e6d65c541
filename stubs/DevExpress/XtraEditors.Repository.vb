' Stands in for DevExpress WinForms (DevExpress.XtraEditors.Repository), which is not to be had here:
' the settings object ("Properties") of each editor, which a grid column can also use as its editor.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace XtraEditors.Repository

    Public Enum ExportMode
        [Default]
        Value
        DisplayText
    End Enum

    ''' <summary>
    ''' What every editor's settings have. The editor that owns them (if any) listens to Changed and
    ''' shows the new settings.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private fReadOnly As Boolean
        Private initializing As Boolean

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub

        ''' <summary>The editor these settings belong to; Nothing for a grid column's editor.</summary>
        Friend OwnerEdit As BaseEdit

        Friend Event PropertiesChanged As EventHandler

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AccessibleName As String
        Public Property AccessibleRole As AccessibleRole
        Public Property ExportMode As ExportMode
        Private fBorderStyle As BorderStyles

        Public Property BorderStyle As BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As BorderStyles)
                fBorderStyle = value
                OnPropertiesChanged()
            End Set
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo

        Public Property [ReadOnly] As Boolean
            Get
                Return fReadOnly
            End Get
            Set(value As Boolean)
                fReadOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Friend Sub OnPropertiesChanged()
            If Not initializing Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The text that a value shows in an editor with these settings.</summary>
        Friend Overridable Function GetDisplayText(ByVal value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private fMaxLength As Integer
        Private fNullText As String = ""

        Public Sub New()
            Mask.Owner = Me
        End Sub

        Public ReadOnly Property Mask As New MaskProperties
        Public Property NullValuePrompt As String = ""
        Public Property AllowNullInput As DefaultBoolean

        Public Property MaxLength As Integer
            Get
                Return fMaxLength
            End Get
            Set(value As Integer)
                fMaxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>What the editor shows while its value is Nothing.</summary>
        Public Property NullText As String
            Get
                Return fNullText
            End Get
            Set(value As String)
                fNullText = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' A value shown through the display format, or through the mask when the mask is to be used
        ''' for display; Nothing shows NullText.
        ''' </summary>
        Friend Overrides Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return fNullText
            If Mask.UseMaskAsDisplayFormat AndAlso Mask.MaskType <> MaskType.None AndAlso Mask.MaskType <> MaskType.RegEx Then
                Dim formattable = TryCast(value, IFormattable)
                If formattable IsNot Nothing AndAlso Mask.EditMask <> "" Then Return formattable.ToString(Mask.EditMask, Nothing)
            End If
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private fTextEditStyle As TextEditStyles

        Public Sub New()
            AddHandler Buttons.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection

        Public Property TextEditStyle As TextEditStyles
            Get
                Return fTextEditStyle
            End Get
            Set(value As TextEditStyles)
                fTextEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Friend Sub RaiseButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub

        Friend Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits XtraEditors.Properties.PopupBaseProperties

        Public Sub New()
            Items.Owner = Me
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property HotTrackItems As Boolean = True

        ''' <summary>Asked for each item's size as the list is built; an item of no height is left out.</summary>
        Public Event MeasureItem As MeasureItemEventHandler

        Friend Function MeasureItemHeight(ByVal g As Graphics, ByVal index As Integer, ByVal height As Integer) As Integer
            Dim e As New MeasureItemEventArgs(g, index, height)
            RaiseEvent MeasureItem(If(CObj(OwnerEdit), Me), e)
            Return e.ItemHeight
        End Function
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits XtraEditors.Properties.PopupBaseProperties

        Private fDataSource As Object
        Private fDisplayMember As String = ""
        Private fValueMember As String = ""

        Public Property DropDownRows As Integer = 7
        Public Property HotTrackItems As Boolean = True
        Public Property SearchMode As SearchMode
        Public Property AcceptEditorTextAsNewValue As DefaultBoolean

        Public Event ProcessNewValue As ProcessNewValueEventHandler

        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(value As String)
                fDisplayMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return fValueMember
            End Get
            Set(value As String)
                fValueMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Friend Sub RaiseProcessNewValue(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)
            RaiseEvent ProcessNewValue(sender, e)
        End Sub

        ''' <summary>The rows of the data source (a table gives its default view).</summary>
        Friend Function GetRows() As IList
            If fDataSource Is Nothing Then Return New Object() {}
            Return ListBindingHelper.GetList(fDataSource)
        End Function

        ''' <summary>A field of a row: a DataRowView's column or an object's property.</summary>
        Friend Shared Function GetFieldValue(ByVal row As Object, ByVal field As String) As Object
            If row Is Nothing OrElse field = "" Then Return row
            Dim rowView = TryCast(row, DataRowView)
            If rowView IsNot Nothing Then
                If Not rowView.Row.Table.Columns.Contains(field) Then Return Nothing
                Return rowView(field)
            End If
            Dim prop = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(row))
        End Function

        ''' <summary>A value is the key of a row when both are equal or read the same.</summary>
        Friend Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return False
            Return Equals(a, b) OrElse String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        Friend Function GetKeyValue(ByVal row As Object) As Object
            Return GetFieldValue(row, If(fValueMember <> "", fValueMember, fDisplayMember))
        End Function

        Friend Function GetDisplayValue(ByVal row As Object) As Object
            Return GetFieldValue(row, If(fDisplayMember <> "", fDisplayMember, fValueMember))
        End Function

        ''' <summary>The index of the row whose key is the value, or -1.</summary>
        Friend Function FindRowIndexByKey(ByVal value As Object) As Integer
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If SameValue(GetKeyValue(rows(i)), value) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The index of the row that shows this text, or -1.</summary>
        Friend Function FindRowIndexByText(ByVal text As String) As Integer
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If String.Equals(Convert.ToString(GetDisplayValue(rows(i))), text, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The display field of the row whose key is the value; a value in no row shows as itself.</summary>
        Friend Overrides Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Dim index = FindRowIndexByKey(value)
            If index < 0 Then Return Convert.ToString(value)
            Return DisplayFormat.GetDisplayText(GetDisplayValue(GetRows()(index)))
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property AutoWidth As Boolean = True
        Public Property PopupFormMinSize As Size

        ''' <summary>The item itself: code that fills a lookup through its Properties fills a grid column's lookup alike.</summary>
        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' The width that shows a column's caption and the longest text of its field in the rows, with
        ''' a margin.
        ''' </summary>
        Public Function MeasureColumn(ByVal g As Graphics, ByVal column As LookUpColumnInfo) As Integer
            Dim measureFont = If(Appearance.Font, Control.DefaultFont)
            Dim widest = g.MeasureString(column.Caption, measureFont).Width
            For Each row In GetRows()
                Dim text = column.GetDisplayText(GetFieldValue(row, column.FieldName))
                widest = Math.Max(widest, g.MeasureString(text, measureFont).Width)
            Next
            Return CInt(Math.Ceiling(widest)) + 10
        End Function
    End Class

    ''' <summary>A lookup whose popup is a grid view (PopupView) of the rows.</summary>
    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemLookUpEdit

        Public Property PopupView As XtraGrid.Views.Base.ColumnView
    End Class

    ''' <summary>The repository items of a grid (each once), which its columns and cells use as editors.</summary>
    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(ByVal items() As RepositoryItem)
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RepositoryItem)
            If Not Contains(item) Then MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits XtraEditors.Properties.PopupBaseProperties

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property NullDate As Object = Date.MinValue
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue

        ''' <summary>A date shows through the display format (or the mask), the short date if none is set.</summary>
        Friend Overrides Function GetDisplayText(ByVal value As Object) As String
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                If NullDate IsNot Nothing AndAlso Equals(NullDate, d) Then Return NullText
                If DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(d)
                If Mask.UseMaskAsDisplayFormat AndAlso Mask.EditMask <> "" Then Return d.ToString(Mask.EditMask)
                Return d.ToString("d")
            End If
            Return MyBase.GetDisplayText(value)
        End Function

        ''' <summary>Reads typed text as a date, by the edit mask or format when one is set.</summary>
        Friend Function ParseDate(ByVal text As String, ByRef result As Date) As Boolean
            For Each pattern In {Mask.EditMask, EditFormat.FormatString, DisplayFormat.FormatString}
                If pattern <> "" AndAlso pattern.Length > 1 AndAlso
                   Date.TryParseExact(text, pattern, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, result) Then Return True
            Next
            Return Date.TryParse(text, result)
        End Function
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits XtraEditors.Properties.PopupBaseProperties

        Public Property Precision As Integer = 6
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private fCaption As String = ""

        Public Property ValueGrayed As Object
        Public Property AutoWidth As Boolean

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As New RadioGroupItemCollection

        ''' <summary>How many columns the items are laid out in (0: as many as the height leaves).</summary>
        Public Property Columns As Integer

        ''' <summary>The description of the item whose value this is.</summary>
        Friend Overrides Function GetDisplayText(ByVal value As Object) As String
            Dim item = Items.FirstOrDefault(Function(i) Equals(i.Value, value))
            Return If(item Is Nothing, MyBase.GetDisplayText(value), item.Description)
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private fSizeMode As PictureSizeMode

        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility

        Public Property SizeMode As PictureSizeMode
            Get
                Return fSizeMode
            End Get
            Set(value As PictureSizeMode)
                fSizeMode = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Property ShowTitle As Boolean
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
    End Class

End Namespace

Namespace XtraEditors.Properties

    ''' <summary>The settings of the editors that open a popup below them.</summary>
    Public Class PopupBaseProperties
        Inherits Repository.RepositoryItemButtonEdit

        Public Property ShowDropDown As ShowDropDown
        Public Property PopupWidth As Integer
    End Class

End Namespace
