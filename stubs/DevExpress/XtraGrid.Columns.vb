' Stands in for DevExpress WinForms (DevExpress.XtraGrid.Columns), which is not to be had here: the
' columns of a grid view, which decide which fields the grid shows, how, and which of them it edits.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As DefaultBoolean
        Public Property FixedWidth As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property ImmediateUpdateAutoFilter As Boolean = True
    End Class

    ''' <summary>
    ''' A column of a view: the data field it shows (FieldName), its header (Caption), its place among
    ''' the shown columns (Visible, VisibleIndex), its width, format, editor and summaries. A change that
    ''' alters what the grid shows is passed on to the view.
    ''' </summary>
    Public Class GridColumn
        Inherits Component

        Private fFieldName As String = ""
        Private fCaption As String = ""
        Private fVisible As Boolean
        Private fVisibleIndex As Integer = -1
        Private fWidth As Integer = 75
        Private fMinWidth As Integer = 20
        Private fColumnEdit As RepositoryItem

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
            AddHandler AppearanceCell.Changed, Sub() OnChanged()
            AddHandler AppearanceHeader.Changed, Sub() OnChanged()
        End Sub

        Friend Owner As ColumnView

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property MaxWidth As Integer
        Public Property FilterMode As ColumnFilterMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property UnboundType As UnboundColumnType
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Property FieldName As String
            Get
                Return fFieldName
            End Get
            Set(value As String)
                fFieldName = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>Showing a column puts it after the shown ones; hiding it takes it out of their order.</summary>
        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                If fVisible = value Then Return
                fVisible = value
                If Owner IsNot Nothing AndAlso Not Owner.IsLoading Then
                    If value Then
                        fVisibleIndex = Owner.Columns.Where(Function(c) c IsNot Me AndAlso c.Visible).Count()
                    Else
                        fVisibleIndex = -1
                    End If
                End If
                OnChanged()
            End Set
        End Property

        ''' <summary>The place among the shown columns; a negative index hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return If(fVisible, fVisibleIndex, -1)
            End Get
            Set(value As Integer)
                fVisibleIndex = value
                fVisible = value >= 0
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return fWidth
            End Get
            Set(value As Integer)
                fWidth = Math.Max(value, fMinWidth)
                OnChanged()
            End Set
        End Property

        Public Property MinWidth As Integer
            Get
                Return fMinWidth
            End Get
            Set(value As Integer)
                fMinWidth = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The editor of the column's cells (Nothing: a text editor), which also makes their text.</summary>
        Public Property ColumnEdit As RepositoryItem
            Get
                Return fColumnEdit
            End Get
            Set(value As RepositoryItem)
                fColumnEdit = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The order the rows are sorted by this column, set through the view's SortInfo.</summary>
        Public Property SortOrder As ColumnSortOrder
            Get
                If Owner Is Nothing Then Return ColumnSortOrder.None
                Dim info = Owner.SortInfo.FirstOrDefault(Function(s) s.Column Is Me)
                Return If(info Is Nothing, ColumnSortOrder.None, info.SortOrder)
            End Get
            Set(value As ColumnSortOrder)
                If Owner IsNot Nothing Then Owner.SortInfo.SetSortOrder(Me, value)
            End Set
        End Property

        ''' <summary>The column's level among the grouping columns (-1: not grouped).</summary>
        Public Property GroupIndex As Integer
            Get
                If Owner Is Nothing Then Return -1
                Dim index = Owner.SortInfo.IndexOfColumn(Me)
                Return If(index < Owner.SortInfo.GroupCount, index, -1)
            End Get
            Set(value As Integer)
                If Owner IsNot Nothing Then Owner.SortInfo.SetGroupIndex(Me, value)
            End Set
        End Property

        ''' <summary>Sets the width that the user dragged to, without laying the grid out again.</summary>
        Friend Sub SetWidthFromGrid(ByVal value As Integer)
            fWidth = value
        End Sub

        ''' <summary>The column's value is kept by the view, not read from the data source.</summary>
        Friend ReadOnly Property IsUnbound As Boolean
            Get
                Return UnboundType <> UnboundColumnType.Bound
            End Get
        End Property

        Friend Sub OnChanged()
            Owner?.OnColumnChanged(Me)
        End Sub

        ''' <summary>The caption, or the field name when no caption is set.</summary>
        Friend Function GetCaption() As String
            Return If(fCaption <> "", fCaption, fFieldName)
        End Function
    End Class

    ''' <summary>The columns of a view; a column is found by its field name (or else its name).</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly owner As ColumnView

        Friend Sub New(ByVal owner As ColumnView)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c In columns
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return If(Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)),
                          Me.FirstOrDefault(Function(c) String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.OnColumnChanged(item)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            owner.SortInfo.SetSortOrder(item, ColumnSortOrder.None)
            item.Owner = Nothing
            owner.OnColumnChanged(item)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.Owner = Nothing
            Next
            MyBase.ClearItems()
            owner.SortInfo.Clear()
            owner.OnColumnChanged(Nothing)
        End Sub
    End Class

    ''' <summary>A column the rows are sorted (or grouped) by, and in which order.</summary>
    Public Class GridColumnSortInfo
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    ''' <summary>
    ''' The columns the rows are sorted by, first to last. The first GroupCount of them also group the
    ''' rows.
    ''' </summary>
    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)

        Private ReadOnly owner As ColumnView
        Private fGroupCount As Integer

        Friend Sub New(ByVal owner As ColumnView)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal infos() As GridColumnSortInfo)
            For Each i In infos
                Add(i)
            Next
        End Sub

        ''' <summary>How many of the first sorted columns group the rows.</summary>
        Friend Property GroupCount As Integer
            Get
                Return Math.Min(fGroupCount, Count)
            End Get
            Set(value As Integer)
                fGroupCount = Math.Max(0, value)
                owner.OnSortChanged()
            End Set
        End Property

        Friend Function IndexOfColumn(ByVal column As GridColumn) As Integer
            For i = 0 To Count - 1
                If Me(i).Column Is column Then Return i
            Next
            Return -1
        End Function

        Friend Sub SetSortOrder(ByVal column As GridColumn, ByVal order As ColumnSortOrder)
            Dim index = IndexOfColumn(column)
            If order = ColumnSortOrder.None Then
                If index < 0 Then Return
                If index < fGroupCount Then fGroupCount -= 1
                RemoveItem(index)
            ElseIf index >= 0 Then
                Me(index).SortOrder = order
                owner.OnSortChanged()
            Else
                Add(New GridColumnSortInfo(column, order))
            End If
        End Sub

        ''' <summary>Groups by the column at that level (a negative level ungroups it, leaving it unsorted).</summary>
        Friend Sub SetGroupIndex(ByVal column As GridColumn, ByVal level As Integer)
            Dim index = IndexOfColumn(column)
            Dim order = ColumnSortOrder.Ascending
            If index >= 0 Then
                If Me(index).SortOrder <> ColumnSortOrder.None Then order = Me(index).SortOrder
                If index < fGroupCount Then fGroupCount -= 1
                MyBase.RemoveItem(index)
            End If
            If level >= 0 Then
                MyBase.InsertItem(Math.Min(level, fGroupCount), New GridColumnSortInfo(column, order))
                fGroupCount += 1
            End If
            owner.OnSortChanged()
        End Sub

        ''' <summary>Drops the sorting but keeps the grouping columns.</summary>
        Friend Sub ClearSorting()
            While Count > fGroupCount
                MyBase.RemoveItem(Count - 1)
            End While
            owner.OnSortChanged()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            owner.OnSortChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            owner.OnSortChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            fGroupCount = 0
            owner.OnSortChanged()
        End Sub
    End Class

    ''' <summary>The summaries shown under a column in the view's footer.</summary>
    Public Class GridColumnSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)

        Private ReadOnly owner As GridColumn

        Friend Sub New(ByVal owner As GridColumn)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal items() As GridSummaryItem)
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridSummaryItem)
            MyBase.InsertItem(index, item)
            owner.OnChanged()
        End Sub
    End Class

End Namespace
