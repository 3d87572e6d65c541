' Stands in for DevExpress WinForms (DevExpress.XtraGrid.Views.Grid), which is not to be had here: the
' grid view, which shows its rows in the grid's DataGridView: the declared columns in their order,
' cells through their editors and display formats, the appearances that rules and handlers give,
' group rows, selection, the footer of summaries, and in-place editing with the part-1 editors.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing

Namespace XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
        RowFocus
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CheckBoxRowSelect
    End Enum

    Public Enum GroupDrawMode
        [Default]
        Office2003
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleAlways
    End Enum

#Region "Options and appearances"

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property GroupDrawMode As GroupDrawMode
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property HeaderFilterButtonShowMode As FilterButtonShowMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
    End Class

    Public Class GridOptionsBehavior
        Public Property AutoExpandAllGroups As Boolean
        Public Property Editable As Boolean = True
        Public Property ImmediateUpdateRowPosition As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property ExpandAllDetails As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property ShowGroupSummaryEditorItem As Boolean
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
    End Class

    Public Class GridOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
    End Class

#End Region

    ''' <summary>
    ''' The view of a grid in rows and columns. While it is the grid's MainView it drives the grid's
    ''' DataGridView: one grid column per visible column (by VisibleIndex), one grid row per row shown.
    ''' A click on a cell of an editable column (or F2, or typing) opens the cell's editor, which
    ''' ShowingEditor may cancel; leaving the cell or Enter posts the value (after ValidatingEditor) and
    ''' raises CellValueChanged. A check box cell toggles on a click or the space bar.
    ''' </summary>
    Public Class GridView
        Inherits ColumnView

        Private Shared ReadOnly SelectorTag As New Object
        Private columnsChanged As Boolean = True
        Private layoutSignature As String = ""
        Private syncingFocus As Boolean
        Private ReadOnly editorsByItem As New Dictionary(Of RepositoryItem, BaseEdit)
        Private ReadOnly cellErrors As New Dictionary(Of Tuple(Of Object, GridColumn), String)
        Private editHandle As Integer = InvalidRowHandle
        Private editColumn As GridColumn
        Private editHost As GridEditorHost
        Private editPosted As Boolean
        Friend EditCancelled As Boolean

        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public Property BorderStyle As BorderStyles
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property IndicatorWidth As Integer = -1
        Public Property DetailHeight As Integer = 350
        Public Property NewItemRowText As String = ""
        Public Property HorzScrollVisibility As ScrollVisibility
        Public Property VertScrollVisibility As ScrollVisibility
        Public Property FixedLineWidth As Integer = 2
        Public Property CustomizationFormBounds As Rectangle

        ''' <summary>Asked for each cell's editor; a handler may give another repository item.</summary>
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        ''' <summary>Asked for each row's appearance as it is drawn.</summary>
        Public Event RowStyle As RowStyleEventHandler
        ''' <summary>Asked for each cell's appearance as it is drawn.</summary>
        Public Event RowCellStyle As RowCellStyleEventHandler
        ''' <summary>Raised as the footer is drawn; a handler that draws its background sets Handled.</summary>
        Public Event CustomDrawFooter As RowObjectCustomDrawEventHandler

        ''' <summary>How many of the sorted columns group the rows.</summary>
        Public Property GroupCount As Integer
            Get
                Return SortInfo.GroupCount
            End Get
            Set(value As Integer)
                SortInfo.GroupCount = value
            End Set
        End Property

        Private ReadOnly Property Table As GridTable
            Get
                Return If(IsShown, GridControl.Table, Nothing)
            End Get
        End Property

#Region "Rows: groups, selection"

        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            Return GetGroup(rowHandle) IsNot Nothing
        End Function

        ''' <summary>The number of rows right below a group row (group rows of the next level, or data rows).</summary>
        Public Function GetChildRowCount(ByVal rowHandle As Integer) As Integer
            Dim group = GetGroup(rowHandle)
            Return If(group Is Nothing, 0, group.Children.Count)
        End Function

        Public Function GetChildRowHandle(ByVal rowHandle As Integer, ByVal childIndex As Integer) As Integer
            Dim group = GetGroup(rowHandle)
            If group Is Nothing OrElse childIndex < 0 OrElse childIndex >= group.Children.Count Then Return InvalidRowHandle
            Return group.Children(childIndex)
        End Function

        ''' <summary>Ungroups the rows; the columns that grouped them still sort them.</summary>
        Public Sub ClearGrouping()
            GroupCount = 0
        End Sub

        ''' <summary>Opens every group row to show its rows.</summary>
        Public Sub ExpandAllGroups()
            For Each g In GroupRows
                ExpandedGroups.Add(g.Key)
            Next
            RefreshRows()
        End Sub

        Private Function SelectionKey(ByVal rowHandle As Integer) As Object
            If IsDataRow(rowHandle) Then Return RowKey(DataRows(rowHandle))
            Return GetGroup(rowHandle)?.Key
        End Function

        ''' <summary>Whether the row is selected: with MultiSelect one of the selected rows, else the focused row.</summary>
        Public Function IsRowSelected(ByVal rowHandle As Integer) As Boolean
            If Not OptionsSelection.MultiSelect Then Return rowHandle = FocusedRowHandle AndAlso rowHandle <> InvalidRowHandle
            Dim key = SelectionKey(rowHandle)
            Return key IsNot Nothing AndAlso SelectedKeys.Contains(key)
        End Function

        ''' <summary>The selected rows (group rows among them) in the order shown.</summary>
        Public Function GetSelectedRows() As Integer()
            If Not OptionsSelection.MultiSelect Then
                Return If(IsDataRow(FocusedRowHandle) OrElse IsGroupRow(FocusedRowHandle), {FocusedRowHandle}, New Integer() {})
            End If
            Dim rowHandles = Enumerable.Range(0, GroupRows.Count).Select(Function(i) -(i + 1)).Concat(Enumerable.Range(0, DataRows.Count))
            Return rowHandles.Where(Function(h) IsRowSelected(h)).OrderBy(Function(h) ShownIndexOf(h)).ToArray()
        End Function

        Private Function ShownIndexOf(ByVal rowHandle As Integer) As Integer
            Dim index = ShownRows.IndexOf(rowHandle)
            Return If(index < 0, Integer.MaxValue, index)
        End Function

        ''' <summary>Selects a row (a group row with its rows); SelectionChanged follows.</summary>
        Public Sub SelectRow(ByVal rowHandle As Integer)
            If ChangeSelection(rowHandle, True) Then RaiseSelectionChanged()
        End Sub

        Public Sub UnselectRow(ByVal rowHandle As Integer)
            If ChangeSelection(rowHandle, False) Then RaiseSelectionChanged()
        End Sub

        Private Function ChangeSelection(ByVal rowHandle As Integer, ByVal selected As Boolean) As Boolean
            If Not OptionsSelection.MultiSelect Then Return False
            Dim key = SelectionKey(rowHandle)
            If key Is Nothing Then Return False
            Dim changed = If(selected, SelectedKeys.Add(key), SelectedKeys.Remove(key))
            Dim group = GetGroup(rowHandle)
            If group IsNot Nothing Then
                For Each h In group.DataRows
                    changed = If(selected, SelectedKeys.Add(RowKey(DataRows(h))), SelectedKeys.Remove(RowKey(DataRows(h)))) OrElse changed
                Next
            End If
            If changed Then Table?.Invalidate()
            Return changed
        End Function

        ''' <summary>Deletes the selected rows from the data source.</summary>
        Public Sub DeleteSelectedRows()
            Dim rows = GetSelectedRows().Where(Function(h) IsDataRow(h)).Select(Function(h) DataRows(h)).ToList()
            BeginDataUpdate()
            Try
                For Each row In rows
                    Dim handle = DataRows.IndexOf(row)
                    If handle >= 0 Then DeleteRow(handle)
                Next
            Finally
                EndDataUpdate()
            End Try
        End Sub

#End Region

#Region "Cells: editors, text, appearance"

        Friend Overrides Function GetCellEditor(ByVal rowHandle As Integer, ByVal column As GridColumn) As RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, column, GetColumnEditor(column))
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function

        ''' <summary>The appearance a cell is drawn with: column, even rows, format rules, then the handlers'.</summary>
        Private Function GetCellAppearance(ByVal rowHandle As Integer, ByVal shownIndex As Integer, ByVal column As GridColumn) As AppearanceObject
            Dim appearance As New AppearanceObject
            Merge(appearance, column.AppearanceCell)
            If OptionsView.EnableAppearanceEvenRow AndAlso shownIndex Mod 2 = 1 Then Merge(appearance, Me.Appearance.EvenRow)
            For Each rule In FormatRules
                If rule.AppliesTo(Me, rowHandle, column) Then Merge(appearance, rule.Rule.Appearance)
            Next
            ' RowStyle is raised here once for every cell being formatted, with the appearance
            ' already merged for that cell, unlike DevExpress, which raises it once for each row.
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, appearance))
            Dim value = GetRowCellValue(rowHandle, column)
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, appearance))
            RaiseCustomDrawCell(New RowCellCustomDrawEventArgs(rowHandle, column, value, appearance))
            Return appearance
        End Function

        ''' <summary>
        ''' Only the back colour, fore colour and font of an appearance carry over here; DevExpress
        ''' also applies an appearance's other settings, such as its second gradient colour and its
        ''' text options.
        ''' </summary>
        Private Shared Sub Merge(ByVal target As AppearanceObject, ByVal source As AppearanceObject)
            If source.BackColor <> Color.Empty Then target.BackColor = source.BackColor
            If source.ForeColor <> Color.Empty Then target.ForeColor = source.ForeColor
            If source.Font IsNot Nothing Then target.Font = source.Font
        End Sub

        Private Shared Function IsCheckEditor(ByVal item As RepositoryItem) As Boolean
            Return TypeOf item Is RepositoryItemCheckEdit
        End Function

        ''' <summary>Whether the cell's value can be changed here (the view, the column and its editor allow it).</summary>
        Private Function CanEdit(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal item As RepositoryItem) As Boolean
            If Not IsDataRow(rowHandle) OrElse column Is Nothing Then Return False
            If Not OptionsBehavior.Editable OrElse Not column.OptionsColumn.AllowEdit OrElse column.OptionsColumn.ReadOnly Then Return False
            Return item Is Nothing OrElse Not item.ReadOnly
        End Function

#End Region

#Region "The grid's DataGridView"

        Friend Overrides Sub OnDataSourceChanged()
            columnsChanged = True
            MyBase.OnDataSourceChanged()
        End Sub

        Friend Overrides Sub OnColumnChanged(ByVal column As GridColumn)
            columnsChanged = True
            If Not IsLoading AndAlso Table IsNot Nothing Then SyncTable()
        End Sub

        Friend Overrides Sub OnRowsChanged()
            Table?.Invalidate()
            GridControl?.Footer.Invalidate()
        End Sub

        Friend Overrides Sub OnRowListChanged()
            If OptionsBehavior.AutoExpandAllGroups Then
                Dim closed = GroupRows.Where(Function(g) Not ExpandedGroups.Contains(g.Key)).ToList()
                If closed.Count > 0 Then
                    For Each g In closed
                        ExpandedGroups.Add(g.Key)
                    Next
                    RefreshRows()
                    Return
                End If
            End If
            If Table IsNot Nothing Then SyncTable()
        End Sub

        Friend Overrides Sub OnFocusedRowChanged()
            Dim grid = Table
            If grid Is Nothing OrElse syncingFocus Then Return
            Dim rowIndex = ShownRows.IndexOf(FocusedRowHandle)
            If rowIndex < 0 OrElse rowIndex >= grid.RowCount Then Return
            Dim columnIndex = If(grid.CurrentCell Is Nothing, -1, grid.CurrentCell.ColumnIndex)
            For Each c As DataGridViewColumn In grid.Columns
                If FocusedColumn IsNot Nothing AndAlso c.Tag Is FocusedColumn Then columnIndex = c.Index
            Next
            If columnIndex < 0 OrElse Not grid.Columns(columnIndex).Visible Then
                Dim first = grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                If first Is Nothing Then Return
                columnIndex = first.Index
            End If
            syncingFocus = True
            Try
                grid.CurrentCell = grid(columnIndex, rowIndex)
            Catch ex As InvalidOperationException
            Finally
                syncingFocus = False
            End Try
            grid.Invalidate()
        End Sub

        ''' <summary>The columns of the grid, in the order shown (grouping columns left out).</summary>
        Private Function ShownColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso (OptionsView.ShowGroupedColumns OrElse c.GroupIndex < 0)).
                OrderBy(Function(c) c.VisibleIndex).ThenBy(Function(c) Columns.IndexOf(c)).ToList()
        End Function

        Private ReadOnly Property ShowsSelector As Boolean
            Get
                Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property

        ''' <summary>The settings that change the grid's layout, to see whether they changed since it was laid out.</summary>
        Friend Function GetLayoutSignature() As String
            Return String.Join(",", ShowsSelector, OptionsView.ShowFooter, OptionsView.ColumnAutoWidth, OptionsFind.AlwaysVisible, IndicatorWidth, OptionsView.ShowGroupedColumns)
        End Function

        Friend ReadOnly Property LayoutOutdated As Boolean
            Get
                Return layoutSignature <> GetLayoutSignature()
            End Get
        End Property

        Friend Sub CheckLayout()
            If layoutSignature <> GetLayoutSignature() Then
                columnsChanged = True
                SyncTable()
            End If
        End Sub

        ''' <summary>
        ''' Lays the grid out for this view: its columns when they changed, then its rows and focus. A
        ''' cell's edit that is being posted ends first (the layout follows it); one left open, as a
        ''' button cell's whose click refilled the grid, is cancelled, since its row may be gone.
        ''' </summary>
        Friend Sub SyncTable()
            Dim grid = Table
            If grid Is Nothing OrElse IsLoading Then Return
            If grid.IsCurrentCellInEditMode Then
                If editPosted Then
                    grid.BeginInvoke(New MethodInvoker(AddressOf SyncTable))
                    Return
                End If
                EditCancelled = True
                grid.EndEdit()
            End If
            syncingFocus = True
            Try
                SyncGrid(grid)
            Finally
                syncingFocus = False
            End Try
            OnFocusedRowChanged()
            grid.Invalidate()
            GridControl.Footer.Invalidate()
        End Sub

        Private Sub SyncGrid(ByVal grid As GridTable)
            If columnsChanged Then
                columnsChanged = False
                layoutSignature = GetLayoutSignature()
                grid.RowCount = 0
                grid.Columns.Clear()
                grid.ScrollToFirstColumn()
                If ShowsSelector Then
                    grid.Columns.Add(New DataGridViewCheckBoxColumn With {.Tag = SelectorTag, .HeaderText = "", .ReadOnly = True, .Frozen = True, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None,
                        .Width = If(OptionsSelection.CheckBoxSelectorColumnWidth > 0, OptionsSelection.CheckBoxSelectorColumnWidth, 30), .Resizable = DataGridViewTriState.False})
                End If
                For Each column In ShownColumns()
                    Dim gridColumn As DataGridViewColumn
                    If IsCheckEditor(GetColumnEditor(column)) Then
                        gridColumn = New DataGridViewCheckBoxColumn With {.ReadOnly = True}
                    Else
                        gridColumn = New DataGridViewColumn(New GridTableCell)
                    End If
                    gridColumn.Tag = column
                    gridColumn.Name = column.Name
                    gridColumn.HeaderText = column.GetCaption()
                    gridColumn.ToolTipText = column.ToolTip
                    gridColumn.SortMode = DataGridViewColumnSortMode.Programmatic
                    gridColumn.MinimumWidth = Math.Max(2, column.MinWidth)
                    gridColumn.Width = Math.Max(gridColumn.MinimumWidth, column.Width)
                    gridColumn.FillWeight = Math.Max(1, column.Width)
                    If column.OptionsColumn.FixedWidth Then gridColumn.Resizable = DataGridViewTriState.False
                    If column.AppearanceHeader.Font IsNot Nothing Then gridColumn.HeaderCell.Style.Font = column.AppearanceHeader.Font
                    If column.AppearanceHeader.BackColor <> Color.Empty Then gridColumn.HeaderCell.Style.BackColor = column.AppearanceHeader.BackColor
                    gridColumn.HeaderCell.Style.Alignment = ToCellAlignment(column.AppearanceHeader.TextOptions.HAlignment, DataGridViewContentAlignment.MiddleLeft)
                    grid.Columns.Add(gridColumn)
                Next
                grid.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                grid.RowHeadersWidth = If(IndicatorWidth > 4, IndicatorWidth, 24)
                GridControl.Footer.Visible = OptionsView.ShowFooter
                GridControl.FindPanel.Visible = OptionsFind.AlwaysVisible
            End If
            If grid.Columns.Count = 0 Then
                grid.RowCount = 0
            ElseIf grid.RowCount <> ShownRows.Count Then
                If grid.RowCount > ShownRows.Count Then grid.CurrentCell = Nothing
                grid.RowCount = ShownRows.Count
            End If
            For Each c As DataGridViewColumn In grid.Columns
                Dim column = TryCast(c.Tag, GridColumn)
                If column Is Nothing Then Continue For
                Select Case column.SortOrder
                    Case ColumnSortOrder.Ascending : c.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                    Case ColumnSortOrder.Descending : c.HeaderCell.SortGlyphDirection = SortOrder.Descending
                    Case Else : c.HeaderCell.SortGlyphDirection = SortOrder.None
                End Select
            Next
        End Sub

        Private Shared Function ToCellAlignment(ByVal alignment As HorzAlignment, ByVal defaultAlignment As DataGridViewContentAlignment) As DataGridViewContentAlignment
            Select Case alignment
                Case HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return defaultAlignment
            End Select
        End Function

        Private Function HandleAt(ByVal rowIndex As Integer) As Integer
            Return If(rowIndex >= 0 AndAlso rowIndex < ShownRows.Count, ShownRows(rowIndex), InvalidRowHandle)
        End Function

        Private Function ColumnAt(ByVal columnIndex As Integer) As GridColumn
            Dim grid = Table
            If grid Is Nothing OrElse columnIndex < 0 OrElse columnIndex >= grid.Columns.Count Then Return Nothing
            Return TryCast(grid.Columns(columnIndex).Tag, GridColumn)
        End Function

        Friend Sub OnCellValueNeeded(ByVal e As DataGridViewCellValueEventArgs)
            Dim handle = HandleAt(e.RowIndex)
            If Table.Columns(e.ColumnIndex).Tag Is SelectorTag Then
                e.Value = IsRowSelected(handle)
                Return
            End If
            Dim column = ColumnAt(e.ColumnIndex)
            If column Is Nothing OrElse Not IsDataRow(handle) Then Return
            Dim value = GetRowCellValue(handle, column)
            If TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim isChecked As Boolean
                Try
                    isChecked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
                Catch ex As InvalidCastException
                End Try
                e.Value = isChecked
            Else
                e.Value = value
            End If
        End Sub

        ''' <summary>Gives a cell its text and colours as the view's settings and handlers make them.</summary>
        Friend Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim handle = HandleAt(e.RowIndex)
            Dim column = ColumnAt(e.ColumnIndex)
            If Not IsDataRow(handle) Then
                e.Value = If(TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn, CObj(False), "")
                e.FormattingApplied = True
                Return
            End If
            Dim focused = handle = FocusedRowHandle
            Dim selected = OptionsSelection.MultiSelect AndAlso IsRowSelected(handle)
            If column IsNot Nothing Then
                Dim row = DataRows(handle)
                If Not TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                    e.Value = GetDisplayText(row, column, handle)
                    e.FormattingApplied = True
                    Dim value = GetValue(row, column)
                    Dim numeric = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not TypeOf value Is String AndAlso IsNumeric(value) AndAlso Not TypeOf value Is Boolean
                    e.CellStyle.Alignment = ToCellAlignment(column.AppearanceCell.TextOptions.HAlignment, If(numeric, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft))
                End If
                Dim appearance = GetCellAppearance(handle, e.RowIndex, column)
                If appearance.BackColor <> Color.Empty Then e.CellStyle.BackColor = appearance.BackColor
                If appearance.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = appearance.ForeColor
                If appearance.Font IsNot Nothing Then e.CellStyle.Font = appearance.Font
            End If
            If selected OrElse (focused AndAlso OptionsSelection.EnableAppearanceFocusedRow) Then
                e.CellStyle.BackColor = If(selected, SystemColors.Highlight, ControlPaint.LightLight(SystemColors.Highlight))
                e.CellStyle.ForeColor = If(selected, SystemColors.HighlightText, SystemColors.ControlText)
            End If
            If OptionsSelection.EnableAppearanceFocusedCell Then
                e.CellStyle.SelectionBackColor = SystemColors.Highlight
                e.CellStyle.SelectionForeColor = SystemColors.HighlightText
            Else
                e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
                e.CellStyle.SelectionForeColor = e.CellStyle.ForeColor
            End If
        End Sub

        Friend Function GetCellErrorText(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As String
            Dim handle = HandleAt(rowIndex)
            Dim column = ColumnAt(columnIndex)
            Dim text As String = Nothing
            If IsDataRow(handle) AndAlso column IsNot Nothing Then cellErrors.TryGetValue(Tuple.Create(RowKey(DataRows(handle)), column), text)
            Return If(text, "")
        End Function

        ''' <summary>Clears the error marks that failed validations left on cells.</summary>
        Public Sub ClearColumnErrors()
            cellErrors.Clear()
            Table?.Invalidate()
        End Sub

        ''' <summary>
        ''' Paints a group row's cells: plain, with the row's text (its column's caption and value, then
        ''' the row count or the group summaries) running across them, and its selector box.
        ''' </summary>
        Friend Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim handle = HandleAt(e.RowIndex)
            If e.ColumnIndex < 0 Then
                If Not IsDataRow(handle) OrElse GridControl.LevelOf(DataRows(handle)) Is Nothing Then Return
                e.Paint(e.ClipBounds, DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border)
                TextRenderer.DrawText(e.Graphics, If(GridControl.IsDetailShown(DataRows(handle)), "[-]", "[+]"), Table.Font, e.CellBounds, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                e.Handled = True
                Return
            End If
            Dim group = GetGroup(handle)
            If group Is Nothing Then Return
            Dim grid = Table
            Dim selected = OptionsSelection.MultiSelect AndAlso IsRowSelected(handle)
            Using back As New SolidBrush(If(selected, SystemColors.Highlight, If(handle = FocusedRowHandle, ControlPaint.LightLight(SystemColors.Highlight), SystemColors.Control)))
                e.Graphics.FillRectangle(back, e.CellBounds)
            End Using
            e.Graphics.DrawLine(SystemPens.ControlDark, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right, e.CellBounds.Bottom - 1)
            Dim selectorWidth = If(ShowsSelector, grid.Columns(0).Width, 0)
            If ShowsSelector AndAlso e.ColumnIndex = 0 Then
                ControlPaint.DrawCheckBox(e.Graphics, New Rectangle(e.CellBounds.Left + (e.CellBounds.Width - 13) \ 2, e.CellBounds.Top + (e.CellBounds.Height - 13) \ 2, 13, 13),
                                          If(IsRowSelected(handle), ButtonState.Checked, ButtonState.Flat))
            Else
                Dim row = grid.GetRowDisplayRectangle(e.RowIndex, False)
                Dim left = GroupTextLeft(e.RowIndex, group)
                Dim textBounds As New Rectangle(left, e.CellBounds.Top, Math.Max(0, row.Right - left), e.CellBounds.Height)
                Dim state = e.Graphics.Save()
                e.Graphics.SetClip(New Rectangle(Math.Max(e.CellBounds.Left, row.Left + If(grid.RowHeadersVisible, grid.RowHeadersWidth, 0) + selectorWidth), e.CellBounds.Top, e.CellBounds.Width, e.CellBounds.Height), Drawing2D.CombineMode.Intersect)
                Using bold As New Font(grid.Font, FontStyle.Bold)
                    e.Graphics.DrawString(GetGroupText(group), bold, If(selected, SystemBrushes.HighlightText, SystemBrushes.ControlText), textBounds, New StringFormat(StringFormatFlags.NoWrap) With {.LineAlignment = StringAlignment.Center})
                End Using
                e.Graphics.Restore(state)
            End If
            e.Handled = True
        End Sub

        ''' <summary>Where a group row's text, its expand mark first, starts: past the row header, the selector and the level's indent.</summary>
        Private Function GroupTextLeft(ByVal rowIndex As Integer, ByVal group As GroupRowInfo) As Integer
            Dim grid = Table
            Return grid.GetRowDisplayRectangle(rowIndex, False).Left + If(grid.RowHeadersVisible, grid.RowHeadersWidth, 0) + If(ShowsSelector, grid.Columns(0).Width, 0) + group.Level * 16 + 2
        End Function

        Private Function GetGroupText(ByVal group As GroupRowInfo) As String
            Dim sign = If(ExpandedGroups.Contains(group.Key), "[-] ", "[+] ")
            Dim valueText = If(group.DataRows.Count > 0, GetDisplayText(DataRows(group.DataRows(0)), group.Column, group.DataRows(0)), Convert.ToString(group.Value))
            Dim text = sign & group.Column.GetCaption() & ": " & valueText
            Dim summaries = GroupSummary.Select(Function(s) s.GetText(Me, group.DataRows)).ToList()
            If summaries.Count > 0 Then Return text & "  (" & String.Join(", ", summaries) & ")"
            Return text & "  (" & group.DataRows.Count & ")"
        End Function

        ''' <summary>The current cell moved: the view's focused row and column follow.</summary>
        Friend Sub OnCurrentCellChanged()
            Dim grid = Table
            If syncingFocus OrElse grid.CurrentCell Is Nothing Then Return
            Dim handle = HandleAt(grid.CurrentCell.RowIndex)
            If handle = InvalidRowHandle Then Return
            syncingFocus = True
            Try
                SetFocusFromGrid(handle, If(ColumnAt(grid.CurrentCell.ColumnIndex), FocusedColumn))
            Finally
                syncingFocus = False
            End Try
            grid.Invalidate()
        End Sub

        ''' <summary>
        ''' A click on a cell: on a group row's expand mark it opens or closes the group; on the selector
        ''' it selects the row; with MultiSelect it selects the row, a group row too (Ctrl adds it);
        ''' on a check box it toggles the value; on a button column shown always it presses the button
        ''' under the mouse once the grid's click is done, as its handler may refill the grid.
        ''' </summary>
        Friend Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse e.Button <> MouseButtons.Left Then Return
            Dim handle = HandleAt(e.RowIndex)
            Dim grid = Table
            Dim onSelector = e.ColumnIndex >= 0 AndAlso grid.Columns(e.ColumnIndex).Tag Is SelectorTag
            If onSelector Then
                If IsRowSelected(handle) Then UnselectRow(handle) Else SelectRow(handle)
                Return
            End If
            Dim group = GetGroup(handle)
            If group IsNot Nothing AndAlso e.ColumnIndex >= 0 AndAlso
               grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Left + e.X < GroupTextLeft(e.RowIndex, group) + TextRenderer.MeasureText("[+]", grid.Font).Width Then
                ToggleGroup(e.RowIndex)
                Return
            End If
            ' A Shift+click selects only the clicked row here, because it takes the same branch as
            ' a plain click; DevExpress instead extends the selection from the focused row to the
            ' clicked one.
            If OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect Then
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    If IsRowSelected(handle) Then UnselectRow(handle) Else SelectRow(handle)
                Else
                    Dim changed = False
                    For Each other In GetSelectedRows().Where(Function(h) h <> handle)
                        changed = ChangeSelection(other, False) OrElse changed
                    Next
                    changed = ChangeSelection(handle, True) OrElse changed
                    If changed Then RaiseSelectionChanged()
                End If
            End If
            Dim column = ColumnAt(e.ColumnIndex)
            If column Is Nothing OrElse group IsNot Nothing Then Return
            Dim item = GetCellEditor(handle, column)
            If IsCheckEditor(item) Then
                ToggleCheck(handle, column, item)
            Else
                Dim cell = grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
                Dim pressed = GetCellButtons(e.RowIndex, e.ColumnIndex, New Rectangle(0, 0, cell.Width - 1, cell.Height - 1)).FirstOrDefault(Function(b) b.Item2.Contains(e.Location))
                If pressed IsNot Nothing AndAlso CanEdit(handle, column, item) AndAlso RaiseShowingEditor() Then
                    Dim editor = DirectCast(GetInPlaceEditor(item), ButtonEdit)
                    grid.BeginInvoke(New MethodInvoker(Sub() editor.PerformButtonClick(pressed.Item1)))
                End If
            End If
        End Sub

        ''' <summary>A click on the row header of a master row ([+]) shows or hides its child rows.</summary>
        Friend Sub OnRowHeaderClick(ByVal rowIndex As Integer)
            If IsDataRow(HandleAt(rowIndex)) Then GridControl.ToggleDetail(DataRows(HandleAt(rowIndex)))
        End Sub

        ''' <summary>Opens or closes the group row shown at a row of the grid (a double-click on it, or a click on its expand mark).</summary>
        Friend Sub ToggleGroup(ByVal rowIndex As Integer)
            Dim group = GetGroup(HandleAt(rowIndex))
            If group Is Nothing Then Return
            If Not ExpandedGroups.Remove(group.Key) Then ExpandedGroups.Add(group.Key)
            RefreshRows()
        End Sub

        ''' <summary>
        ''' The buttons that a cell of a button editor's column shown always draws, with their bounds in
        ''' the cell's: the left ones from its left, the others at its right, in their order.
        ''' </summary>
        Friend Function GetCellButtons(ByVal rowIndex As Integer, ByVal columnIndex As Integer, ByVal bounds As Rectangle) As List(Of Tuple(Of EditorButton, Rectangle))
            Return GetCellButtons(HandleAt(rowIndex), ColumnAt(columnIndex), bounds)
        End Function

        Private Function GetCellButtons(ByVal handle As Integer, ByVal column As GridColumn, ByVal bounds As Rectangle) As List(Of Tuple(Of EditorButton, Rectangle))
            Dim shown As New List(Of Tuple(Of EditorButton, Rectangle))
            If column Is Nothing OrElse Not IsDataRow(handle) OrElse column.ShowButtonMode <> ShowButtonModeEnum.ShowAlways Then Return shown
            Dim item = TryCast(GetCellEditor(handle, column), RepositoryItemButtonEdit)
            If item Is Nothing OrElse TypeOf item Is XtraEditors.Properties.PopupBaseProperties Then Return shown
            Dim buttons = item.Buttons.Where(Function(b) b.Visible).ToList()
            Dim width = Function(b As EditorButton) If(b.Width > 0, b.Width, 18)
            Dim left = bounds.Left, right = bounds.Right - buttons.Where(Function(b) Not b.IsLeft).Sum(width)
            For Each b In buttons
                shown.Add(Tuple.Create(b, New Rectangle(If(b.IsLeft, left, right), bounds.Top, width(b), bounds.Height)))
                If b.IsLeft Then left += width(b) Else right += width(b)
            Next
            Return shown
        End Function

        ''' <summary>The space bar toggles a check box cell or the selection of the focused row.</summary>
        Friend Function OnGridKeyDown(ByVal e As KeyEventArgs) As Boolean
            If e.KeyCode <> Keys.Space OrElse Table.CurrentCell Is Nothing Then Return False
            Dim handle = FocusedRowHandle
            If Table.Columns(Table.CurrentCell.ColumnIndex).Tag Is SelectorTag Then
                If IsRowSelected(handle) Then UnselectRow(handle) Else SelectRow(handle)
                Return True
            End If
            Dim column = ColumnAt(Table.CurrentCell.ColumnIndex)
            If column Is Nothing OrElse Not IsDataRow(handle) Then Return False
            Dim item = GetCellEditor(handle, column)
            If Not IsCheckEditor(item) Then Return False
            ToggleCheck(handle, column, item)
            Return True
        End Function

        ''' <summary>Toggles a check box cell as its editor would: ShowingEditor, ValidatingEditor, then the new value.</summary>
        Private Sub ToggleCheck(ByVal handle As Integer, ByVal column As GridColumn, ByVal item As RepositoryItem)
            If Not CanEdit(handle, column, item) OrElse Not RaiseShowingEditor() Then Return
            RaiseShownEditor()
            Dim value = GetRowCellValue(handle, column)
            Dim isChecked As Boolean
            Try
                isChecked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            Catch ex As InvalidCastException
            End Try
            Dim e As New BaseContainerValidateEditorEventArgs(Not isChecked)
            RaiseValidatingEditor(e)
            If e.Valid Then WriteCell(handle, column, e.Value)
            RaiseHiddenEditor()
            Table.Invalidate()
        End Sub

        ''' <summary>Writes a cell from the grid and raises CellValueChanged when its value changed.</summary>
        Private Sub WriteCell(ByVal handle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Dim row = DataRows(handle)
            If SetValue(row, column, column.FieldName, value) Then
                RaiseCellValueChanged(New CellValueChangedEventArgs(handle, column, GetValue(row, column)))
            End If
        End Sub

        ''' <summary>A click on a column header sorts by that column (again: the other way).</summary>
        Friend Sub OnColumnHeaderMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            Dim column = ColumnAt(e.ColumnIndex)
            If column Is Nothing OrElse e.Button <> MouseButtons.Left OrElse Not OptionsCustomization.AllowSort OrElse column.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            Dim order = If(column.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            ' Only Shift is checked, so a Ctrl+click sorts just like a plain click here, whereas
            ' DevExpress clears the sorting by that column.
            If (Control.ModifierKeys And Keys.Shift) <> Keys.Shift Then
                For Each other In SortInfo.Skip(SortInfo.GroupCount).Select(Function(s) s.Column).Where(Function(c) c IsNot column).ToList()
                    other.SortOrder = ColumnSortOrder.None
                Next
            End If
            column.SortOrder = order
        End Sub

        Friend Sub OnColumnWidthChanged(ByVal e As DataGridViewColumnEventArgs)
            Dim column = TryCast(e.Column.Tag, GridColumn)
            If column IsNot Nothing AndAlso Not OptionsView.ColumnAutoWidth Then column.SetWidthFromGrid(e.Column.Width)
            GridControl.Footer.Invalidate()
        End Sub

        ''' <summary>Sizes each shown column to its caption and the longest text of its cells, with the buttons that they show.</summary>
        Public Sub BestFitColumns()
            Dim grid = Table
            Dim font = If(grid Is Nothing, Control.DefaultFont, grid.Font)
            For Each column In ShownColumns()
                Dim widest = TextRenderer.MeasureText(column.GetCaption(), If(column.AppearanceHeader.Font, font)).Width + 20
                For handle = 0 To DataRows.Count - 1
                    widest = Math.Max(widest, TextRenderer.MeasureText(GetDisplayText(DataRows(handle), column, handle), If(column.AppearanceCell.Font, font)).Width + 10 +
                                      GetCellButtons(handle, column, Rectangle.Empty).Sum(Function(b) b.Item2.Width))
                Next
                Dim allRows = Enumerable.Range(0, DataRows.Count)
                For Each summary In column.Summary
                    widest = Math.Max(widest, TextRenderer.MeasureText(summary.GetText(Me, allRows), font).Width + 10)
                Next
                If column.MaxWidth > 0 Then widest = Math.Min(widest, column.MaxWidth)
                column.Width = widest
            Next
        End Sub

        ''' <summary>Shows only the rows that show the text somewhere (the find panel's box).</summary>
        Friend Sub SetFindText(ByVal text As String)
            FindText = If(text, "").Trim()
            RefreshRows()
        End Sub

#End Region

#Region "In-place editing"

        ''' <summary>The editor that edits cells of this repository item, made once and kept.</summary>
        Friend Function GetInPlaceEditor(ByVal item As RepositoryItem) As BaseEdit
            Dim editor As BaseEdit = Nothing
            If Not editorsByItem.TryGetValue(item, editor) Then
                editor = InPlaceEditors.Create(item)
                If editor IsNot Nothing Then editorsByItem(item) = editor
            End If
            Return editor
        End Function

        Private fDefaultItem As RepositoryItemTextEdit

        ''' <summary>The editor of a cell, the text editor when its column names none; Nothing when the cell has none.</summary>
        Private Function GetEditingItem(ByVal handle As Integer, ByVal column As GridColumn) As RepositoryItem
            Dim item = GetCellEditor(handle, column)
            If item Is Nothing Then
                If fDefaultItem Is Nothing Then fDefaultItem = New RepositoryItemTextEdit
                item = fDefaultItem
            End If
            Return item
        End Function

        ''' <summary>Before a cell's editor opens: only editable cells, and only when ShowingEditor lets it.</summary>
        Friend Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            Dim handle = HandleAt(e.RowIndex)
            Dim column = ColumnAt(e.ColumnIndex)
            If column Is Nothing OrElse Not IsDataRow(handle) Then e.Cancel = True : Return
            Dim item = GetEditingItem(handle, column)
            If IsCheckEditor(item) OrElse Not CanEdit(handle, column, item) OrElse GetInPlaceEditor(item) Is Nothing Then e.Cancel = True : Return
            If Not RaiseShowingEditor() Then e.Cancel = True : Return
            editHandle = handle
            editColumn = column
            editPosted = False
            EditCancelled = False
        End Sub

        ''' <summary>Puts the cell's editor, holding the cell's value, into the grid's editing control.</summary>
        Friend Sub InitializeEditor(ByVal host As GridEditorHost)
            If Not IsDataRow(editHandle) OrElse editColumn Is Nothing Then Return
            Dim editor = GetInPlaceEditor(GetEditingItem(editHandle, editColumn))
            Dim value = GetRowCellValue(editHandle, editColumn)
            host.Attach(editor, If(IsDBNull(value), Nothing, value))
            editHost = host
        End Sub

        Friend Sub OnEditingControlShowing()
            If editHost IsNot Nothing Then RaiseShownEditor()
        End Sub

        ''' <summary>
        ''' Takes the editor's value: ValidatingEditor may refuse it (the cell then shows the error text
        ''' and keeps its editor) or change it; else it is written and CellValueChanged raised.
        ''' </summary>
        Private Function PostEditor() As Boolean
            If editHost Is Nothing OrElse editPosted OrElse EditCancelled OrElse Not IsDataRow(editHandle) Then Return True
            Dim editor = editHost.Editor
            Dim textEditor = TryCast(editor, TextEdit)
            If textEditor IsNot Nothing Then textEditor.CommitText()
            Dim e As New BaseContainerValidateEditorEventArgs(editor.EditValue)
            RaiseValidatingEditor(e)
            Dim key = Tuple.Create(RowKey(DataRows(editHandle)), editColumn)
            If Not e.Valid Then
                cellErrors(key) = If(e.ErrorText <> "", e.ErrorText, "Invalid value")
                editHost.ShowError(cellErrors(key))
                Table?.Invalidate()
                Return False
            End If
            cellErrors.Remove(key)
            editPosted = True
            Try
                WriteCell(editHandle, editColumn, e.Value)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is DataException
                cellErrors(key) = ex.Message
            End Try
            Return True
        End Function

        Friend Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
            If editHost IsNot Nothing AndAlso Table.IsCurrentCellInEditMode AndAlso Not PostEditor() Then e.Cancel = True
        End Sub

        Friend Sub OnCellEndEdit()
            If editHost Is Nothing Then Return
            PostEditor()
            If EditCancelled AndAlso IsDataRow(editHandle) Then cellErrors.Remove(Tuple.Create(RowKey(DataRows(editHandle)), editColumn))
            editHost.Detach()
            editHost.Visible = False
            editHost = Nothing
            editColumn = Nothing
            editHandle = InvalidRowHandle
            RaiseHiddenEditor()
            Table?.Invalidate()
        End Sub

#End Region

#Region "Footer, export, printing"

        ''' <summary>Draws the footer: its background (or the CustomDrawFooter handler's), then each column's summaries below it.</summary>
        Friend Sub PaintFooter(ByVal g As Graphics, ByVal bounds As Rectangle)
            Dim grid = Table
            Using cache As New GraphicsCache(g)
                Dim e As New RowObjectCustomDrawEventArgs(cache, bounds, New AppearanceObject)
                RaiseEvent CustomDrawFooter(Me, e)
                If Not e.Handled Then g.FillRectangle(SystemBrushes.Control, bounds)
            End Using
            If grid Is Nothing Then Return
            Dim rowHandles = Enumerable.Range(0, DataRows.Count)
            For Each c As DataGridViewColumn In grid.Columns
                Dim column = TryCast(c.Tag, GridColumn)
                If column Is Nothing OrElse column.Summary.Count = 0 OrElse Not c.Visible Then Continue For
                Dim cell = grid.GetColumnDisplayRectangle(c.Index, False)
                If cell.Width <= 0 Then Continue For
                Dim text = String.Join("  ", column.Summary.Select(Function(s) s.GetText(Me, rowHandles)))
                Dim cellBounds As New Rectangle(cell.Left, bounds.Top + 2, cell.Width, bounds.Height - 4)
                g.DrawRectangle(SystemPens.ControlDark, cellBounds.Left, cellBounds.Top, cellBounds.Width - 1, cellBounds.Height - 1)
                TextRenderer.DrawText(g, text, grid.Font, cellBounds, SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            Next
        End Sub

        ''' <summary>The rows as shown (group rows as a line of text), as the texts of the shown columns.</summary>
        Private Iterator Function GetShownTexts() As IEnumerable(Of Tuple(Of Integer, String()))
            Dim columns = ShownColumns()
            For Each handle In ShownRows
                If IsDataRow(handle) Then
                    Yield Tuple.Create(handle, columns.Select(Function(c) GetDisplayText(DataRows(handle), c, handle)).ToArray())
                Else
                    Yield Tuple.Create(handle, {GetGroupText(GetGroup(handle)).Substring(4)})
                End If
            Next
        End Function

        ''' <summary>
        ''' Writes the shown columns and rows to an Excel file (the XML spreadsheet form that Excel opens):
        ''' the captions, then each row's texts, numbers as numbers, then the footer's summaries.
        ''' </summary>
        Public Sub ExportToXls(ByVal filePath As String)
            ' Unlike DevExpress, whose ExportToXls writes the binary XLS format, this writes the
            ' XML text form whatever the file's extension.
            Dim columns = ShownColumns()
            Dim settings As New Xml.XmlWriterSettings With {.Indent = True}
            Using writer = Xml.XmlWriter.Create(filePath, settings)
                Const ss = "urn:schemas-microsoft-com:office:spreadsheet"
                writer.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                writer.WriteStartElement("Workbook", ss)
                writer.WriteAttributeString("xmlns", "ss", Nothing, ss)
                writer.WriteStartElement("Worksheet", ss)
                writer.WriteAttributeString("Name", ss, If(Name <> "", Name, "Sheet1"))
                writer.WriteStartElement("Table", ss)
                Dim writeRow = Sub(cells As IEnumerable(Of Object))
                                   writer.WriteStartElement("Row", ss)
                                   For Each cell In cells
                                       writer.WriteStartElement("Cell", ss)
                                       writer.WriteStartElement("Data", ss)
                                       Dim isNumber = cell IsNot Nothing AndAlso Not TypeOf cell Is String AndAlso Not TypeOf cell Is Boolean AndAlso IsNumeric(cell)
                                       writer.WriteAttributeString("Type", ss, If(isNumber, "Number", "String"))
                                       writer.WriteString(If(isNumber, Convert.ToDecimal(cell).ToString(Globalization.CultureInfo.InvariantCulture), Convert.ToString(cell)))
                                       writer.WriteEndElement()
                                       writer.WriteEndElement()
                                   Next
                                   writer.WriteEndElement()
                               End Sub
                writeRow(columns.Select(Function(c) CObj(c.GetCaption())))
                For Each shown In GetShownTexts()
                    If IsDataRow(shown.Item1) Then
                        writeRow(columns.Select(Function(c, i)
                                                    Dim value = GetValue(DataRows(shown.Item1), c)
                                                    Dim numeric = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Boolean AndAlso IsNumeric(value)
                                                    Return If(numeric AndAlso GetCellEditor(shown.Item1, c) Is Nothing, value, CObj(shown.Item2(i)))
                                                End Function))
                    Else
                        writeRow(shown.Item2)
                    End If
                Next
                If OptionsView.ShowFooter Then
                    Dim rowHandles = Enumerable.Range(0, DataRows.Count)
                    writeRow(columns.Select(Function(c) CObj(String.Join("  ", c.Summary.Select(Function(s) s.GetText(Me, rowHandles))))))
                End If
                writer.WriteEndElement()
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Using
        End Sub

        ''' <summary>Shows a print preview of the shown columns and rows, page after page, with or without a printer.</summary>
        Public Sub ShowPrintPreview()
            ' The preview here lays out only the shown texts as plain lines, with a bold caption
            ' line at the top of every page; DevExpress builds the preview through its printing
            ' library, with the grid's own appearance.
            Dim columns = ShownColumns()
            Dim lines = GetShownTexts().ToList()
            Dim nextLine = 0
            Dim document As New Printing.PrintDocument With {.DocumentName = Name}
            AddHandler document.BeginPrint, Sub() nextLine = 0
            Dim printPage As Printing.PrintPageEventHandler =
                Sub(sender, e)
                    Dim font = If(Table?.Font, Control.DefaultFont)
                    Dim lineHeight = font.Height + 4
                    Dim bounds = e.MarginBounds
                    Dim totalWidth = Math.Max(1, columns.Sum(Function(c) c.Width))
                    Dim widths = columns.Select(Function(c) CInt(bounds.Width * c.Width / totalWidth)).ToList()
                    Dim y = bounds.Top
                    Dim drawLine = Sub(texts As String(), bold As Boolean)
                                       Dim x = bounds.Left
                                       Using f As New Font(font, If(bold, FontStyle.Bold, FontStyle.Regular))
                                           For i = 0 To texts.Length - 1
                                               Dim w = If(texts.Length = 1, bounds.Width, widths(i))
                                               TextRenderer.DrawText(e.Graphics, texts(i), f, New Rectangle(x, y, w, lineHeight), Color.Black, TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                                               x += w
                                           Next
                                       End Using
                                       y += lineHeight
                                   End Sub
                    drawLine(columns.Select(Function(c) c.GetCaption()).ToArray(), True)
                    While nextLine < lines.Count AndAlso y + lineHeight <= bounds.Bottom
                        drawLine(lines(nextLine).Item2, Not IsDataRow(lines(nextLine).Item1))
                        nextLine += 1
                    End While
                    e.HasMorePages = nextLine < lines.Count
                End Sub
            AddHandler document.PrintPage, printPage
            If Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
                Using preview As New PrintPreviewDialog With {.Document = document, .Width = 900, .Height = 700}
                    preview.ShowDialog(GridControl)
                End Using
                Return
            End If
            ' With no printer to lay the pages out for (Mono's preview then shows none), they are
            ' drawn on images of a letter page, at the hundredths of an inch that printing uses.
            Using preview As New Form With {.Text = "Print Preview", .Width = 900, .Height = 700, .AutoScroll = True, .StartPosition = FormStartPosition.CenterParent},
                  close As New Button With {.Text = "Close", .DialogResult = DialogResult.Cancel, .Location = New Point(10, 10)}
                preview.Controls.Add(close)
                preview.CancelButton = close
                Dim more As Boolean, top = close.Bottom + 10
                Do
                    Dim page As New Bitmap(850, 1100)
                    Using g = Graphics.FromImage(page)
                        g.Clear(Color.White)
                        Dim args As New Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                        printPage(document, args)
                        more = args.HasMorePages
                    End Using
                    preview.Controls.Add(New PictureBox With {.Image = page, .Size = page.Size, .Location = New Point(10, top)})
                    top += page.Height + 10
                Loop While more
                preview.ShowDialog(GridControl)
            End Using
        End Sub

#End Region

    End Class

#Region "Event arguments"

    ''' <summary>A cell asks for its editor; a handler may set RepositoryItem to another one.</summary>
    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal repositoryItem As RepositoryItem)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.RepositoryItem = repositoryItem
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public Property RepositoryItem As RepositoryItem
    End Class

    Public Delegate Sub CustomRowCellEditEventHandler(ByVal sender As Object, ByVal e As CustomRowCellEditEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Delegate Sub RowStyleEventHandler(ByVal sender As Object, ByVal e As RowStyleEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Delegate Sub RowCellStyleEventHandler(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)

#End Region

#Region "The grid's controls"

    ''' <summary>
    ''' The DataGridView of a grid control: its rows and cells come from the shown view (virtual mode),
    ''' its events go to that view, and its key and mouse events are raised as the grid control's.
    ''' </summary>
    Friend Class GridTable
        Inherits DataGridView

        Private ReadOnly fOwner As GridControl

        Public Sub New(ByVal owner As GridControl)
            fOwner = owner
            VirtualMode = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.CellSelect
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
            DoubleBuffered = True
            ShowCellErrors = True
        End Sub

        Friend ReadOnly Property Owner As GridControl
            Get
                Return fOwner
            End Get
        End Property

        ''' <summary>
        ''' Mono's DataGridView keeps the index of its first scrolled column when its columns are
        ''' cleared, and its next paint reads that column past the end of the new ones (an
        ''' unhandled error there ends the application's message loop); the view's columns are
        ''' rebuilt, so the table scrolls back to the first one.
        ''' </summary>
        Friend Sub ScrollToFirstColumn()
            GetType(DataGridView).GetField("first_col_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(Me, 0)
        End Sub

        Private ReadOnly Property View As GridView
            Get
                Return fOwner.ShownView
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim shown = View
            If shown IsNot Nothing AndAlso shown.LayoutOutdated Then BeginInvoke(New MethodInvoker(AddressOf CheckLayout))
            MyBase.OnPaint(e)
        End Sub

        Private Sub CheckLayout()
            View?.CheckLayout()
        End Sub

        Protected Overrides Sub OnCellValueNeeded(ByVal e As DataGridViewCellValueEventArgs)
            View?.OnCellValueNeeded(e)
            MyBase.OnCellValueNeeded(e)
        End Sub

        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then View?.OnCellFormatting(e)
        End Sub

        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            View?.OnCellPainting(e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            View?.OnCurrentCellChanged()
        End Sub

        Protected Overrides Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            View?.OnCellMouseClick(e)
        End Sub

        ''' <summary>A click takes the keyboard: Mono's grid left it where it was (on a button pressed before), and the cell clicked took no typing.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If Not ContainsFocus Then Focus()
            MyBase.OnMouseDown(e)
        End Sub

        ''' <summary>A click on a row header; Mono's grid raises no RowHeaderMouseClick.</summary>
        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim hit = HitTest(e.X, e.Y)
            If hit.Type = DataGridViewHitTestType.RowHeader AndAlso e.Button = MouseButtons.Left Then View?.OnRowHeaderClick(hit.RowIndex)
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            View?.OnColumnHeaderMouseClick(e)
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            View?.OnColumnWidthChanged(e)
        End Sub

        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            MyBase.OnScroll(e)
            fOwner.Footer.Invalidate()
        End Sub

        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            View?.OnCellBeginEdit(e)
            If Not e.Cancel Then MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            View?.OnEditingControlShowing()
        End Sub

        Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            View?.OnCellValidating(e)
        End Sub

        Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            View?.OnCellEndEdit()
        End Sub

        ''' <summary>Values are written by the view as its editors post them, not by the grid.</summary>
        Protected Overrides Sub OnCellValuePushed(ByVal e As DataGridViewCellValueEventArgs)
        End Sub

        Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        ''' <summary>Escape cancels the cell's edit and ends it here, as Mono's own cancel leaves the editor shown over the cell.</summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If keyData <> Keys.Escape OrElse Not IsCurrentCellInEditMode OrElse View Is Nothing Then Return MyBase.ProcessDialogKey(keyData)
            View.EditCancelled = True
            Return EndEdit()
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            View?.RaiseKeyDown(e)
            fOwner.RaiseGridKeyDown(e)
            If Not e.Handled AndAlso View IsNot Nothing AndAlso View.OnGridKeyDown(e) Then e.Handled = True
            If Not e.Handled Then MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            View?.RaiseKeyUp(e)
            fOwner.RaiseGridKeyUp(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            fOwner.RaiseGridClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            Dim mouse = TryCast(e, MouseEventArgs)
            If mouse IsNot Nothing Then View?.ToggleGroup(HitTest(mouse.X, mouse.Y).RowIndex)
            View?.RaiseDoubleClick(e)
            fOwner.RaiseGridDoubleClick(e)
        End Sub
    End Class

    ''' <summary>
    ''' A cell of the grid drawn as text (the view's display text), beside the buttons that it shows
    ''' always, whose editor is the part-1 editor of its repository item, held by a GridEditorHost.
    ''' </summary>
    Friend Class GridTableCell
        Inherits DataGridViewCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(GridEditorHost)
            End Get
        End Property

        Public Overrides ReadOnly Property FormattedValueType As Type
            Get
                Return GetType(String)
            End Get
        End Property

        ''' <summary>A key that types a character opens the cell's editor, which then takes the character.</summary>
        Public Overrides Function KeyEntersEditMode(ByVal e As KeyEventArgs) As Boolean
            Return Not e.Control AndAlso Not e.Alt AndAlso ((e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.Z) OrElse
                (e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.Divide) OrElse (e.KeyCode >= Keys.OemSemicolon AndAlso e.KeyCode <= Keys.OemBackslash))
        End Function

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim host = TryCast(DataGridView.EditingControl, GridEditorHost)
            Dim grid = TryCast(DataGridView, GridTable)
            If host IsNot Nothing AndAlso grid IsNot Nothing Then grid.Owner.ShownView?.InitializeEditor(host)
        End Sub

        ''' <summary>The reason the view keeps for a value of the cell that it refused.</summary>
        Protected Overrides Function GetErrorText(ByVal rowIndex As Integer) As String
            Return If(TryCast(DataGridView, GridTable)?.Owner.ShownView?.GetCellErrorText(rowIndex, ColumnIndex), "")
        End Function

        ''' <summary>The grid does not parse the text: the view posts the editor's value itself.</summary>
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle,
                                                     ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Return formattedValue
        End Function

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer,
                                      ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String,
                                      ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            Dim selected = (cellState And DataGridViewElementStates.Selected) <> 0
            If (paintParts And DataGridViewPaintParts.Background) <> 0 Then
                Using back As New SolidBrush(If(selected, cellStyle.SelectionBackColor, cellStyle.BackColor))
                    graphics.FillRectangle(back, cellBounds)
                End Using
            End If
            If (paintParts And DataGridViewPaintParts.Border) <> 0 Then PaintBorder(graphics, clipBounds, cellBounds, cellStyle, advancedBorderStyle)
            Dim textBounds As New Rectangle(cellBounds.Left + 2, cellBounds.Top, cellBounds.Width - 5, cellBounds.Height - 1)
            Dim view = TryCast(DataGridView, GridTable)?.Owner.ShownView
            For Each b In If(view?.GetCellButtons(rowIndex, ColumnIndex, New Rectangle(cellBounds.Location, cellBounds.Size - New Size(1, 1))), New List(Of Tuple(Of EditorButton, Rectangle)))
                ControlPaint.DrawButton(graphics, b.Item2, If(b.Item1.Enabled, ButtonState.Normal, ButtonState.Inactive))
                EditorButtonControl.DrawFace(graphics, b.Item2, b.Item1.GetDisplayText(), b.Item1.ImageOptions.Image, b.Item1.Enabled, cellStyle.Font)
                textBounds = If(b.Item1.IsLeft, Rectangle.FromLTRB(b.Item2.Right + 2, textBounds.Top, textBounds.Right, textBounds.Bottom),
                                Rectangle.FromLTRB(textBounds.Left, textBounds.Top, Math.Min(textBounds.Right, b.Item2.Left - 2), textBounds.Bottom))
            Next
            If errorText <> "" Then
                PaintErrorMark(graphics, textBounds)
                textBounds = New Rectangle(textBounds.Left + 12, textBounds.Top, textBounds.Width - 12, textBounds.Height)
            End If
            If (paintParts And DataGridViewPaintParts.ContentForeground) <> 0 Then
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix Or TextFormatFlags.SingleLine
                Select Case cellStyle.Alignment
                    Case DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight : flags = flags Or TextFormatFlags.Right
                    Case DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.BottomCenter : flags = flags Or TextFormatFlags.HorizontalCenter
                End Select
                TextRenderer.DrawText(graphics, Convert.ToString(formattedValue), cellStyle.Font, textBounds, If(selected, cellStyle.SelectionForeColor, cellStyle.ForeColor), flags)
            End If
        End Sub

        ''' <summary>The mark of a refused value: a red dot with "!", at the left of the bounds.</summary>
        Friend Shared Sub PaintErrorMark(ByVal graphics As Graphics, ByVal bounds As Rectangle)
            Dim mark As New Rectangle(bounds.Left, bounds.Top + (bounds.Height - 10) \ 2, 10, 10)
            graphics.FillEllipse(Brushes.Red, mark)
            TextRenderer.DrawText(graphics, "!", Control.DefaultFont, mark, Color.White, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>The grid's editing control: it holds the part-1 editor of the cell being edited.</summary>
    Friend Class GridEditorHost
        Inherits Panel
        Implements IDataGridViewEditingControl

        Private fEditor As BaseEdit
        Private ReadOnly errorTip As New ToolTip With {.ShowAlways = True}

        Friend ReadOnly Property Editor As BaseEdit
            Get
                Return fEditor
            End Get
        End Property

        Friend Sub Attach(ByVal editor As BaseEdit, ByVal value As Object)
            Detach()
            fEditor = editor
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            editor.EditValue = value
            ShowError("")
            EditingControlValueChanged = False
            AddHandler editor.EditValueChanged, AddressOf Editor_EditValueChanged
        End Sub

        Friend Sub Detach()
            If fEditor Is Nothing Then Return
            RemoveHandler fEditor.EditValueChanged, AddressOf Editor_EditValueChanged
            Controls.Remove(fEditor)
            fEditor = Nothing
        End Sub

        ''' <summary>Shows why the cell's value was refused: the cell's mark left of the editor, the text its tooltip.</summary>
        Friend Sub ShowError(ByVal text As String)
            Padding = New Padding(If(text = "", 0, 14), 0, 0, 0)
            errorTip.SetToolTip(Me, text)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Padding.Left > 0 Then GridTableCell.PaintErrorMark(e.Graphics, New Rectangle(2, 0, 10, Height))
        End Sub

        Private Sub Editor_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            EditingControlValueChanged = True
            EditingControlDataGridView?.NotifyCurrentCellDirty(True)
        End Sub

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return If(fEditor Is Nothing, Nothing, fEditor.Text)
            End Get
            Set(value As Object)
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.IBeam
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        ''' <summary>The editor keeps the keys that move within its text or open its popup.</summary>
        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Delete, Keys.Back, Keys.F4 : Return True
                Case Keys.Down, Keys.Up : Return (keyData And Keys.Alt) = Keys.Alt
                Case Else : Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return EditingControlFormattedValue
        End Function

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            If fEditor Is Nothing Then Return
            fEditor.Focus()
            Dim textEditor = TryCast(fEditor, TextEdit)
            If textEditor IsNot Nothing AndAlso selectAll Then textEditor.TextBox.SelectAll()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            fEditor?.Focus()
        End Sub

        ''' <summary>The character typed on the cell, which the grid hands to its editing control, goes into the editor's text.</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_CHAR As Integer = &H102
            Dim textEditor = TryCast(fEditor, TextEdit)
            If m.Msg = WM_CHAR AndAlso textEditor IsNot Nothing AndAlso Not textEditor.TextBox.ReadOnly Then
                textEditor.TextBox.SelectedText = ChrW(m.WParam.ToInt32())
                Return
            End If
            MyBase.WndProc(m)
        End Sub
    End Class

    ''' <summary>The band under the grid that shows the columns' summaries.</summary>
    Friend Class GridFooter
        Inherits Control

        Private ReadOnly owner As GridControl

        Public Sub New(ByVal owner As GridControl)
            Me.owner = owner
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim view = owner.ShownView
            If view Is Nothing Then
                e.Graphics.Clear(SystemColors.Control)
            Else
                view.PaintFooter(e.Graphics, ClientRectangle)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Makes the editor that edits a grid's cells for a repository item: the part-1 editor of the item's
    ''' kind, whose settings are that very item, so that the item's events fire from the cell.
    ''' </summary>
    Friend Module InPlaceEditors
        <ThreadStatic> Private pending As RepositoryItem

        Friend Function Create(ByVal item As RepositoryItem) As BaseEdit
            pending = item
            Try
                If TypeOf item Is RepositoryItemLookUpEdit Then Return New InPlaceLookUpEdit
                If TypeOf item Is RepositoryItemDateEdit Then Return New InPlaceDateEdit
                If TypeOf item Is RepositoryItemCalcEdit Then Return New InPlaceCalcEdit
                If TypeOf item Is RepositoryItemComboBox Then Return New InPlaceComboBoxEdit
                If TypeOf item Is RepositoryItemMemoEdit Then Return New InPlaceMemoEdit
                If TypeOf item Is RepositoryItemButtonEdit AndAlso Not TypeOf item Is XtraEditors.Properties.PopupBaseProperties Then Return New InPlaceButtonEdit
                If item.GetType() Is GetType(RepositoryItemTextEdit) Then Return New InPlaceTextEdit
                Return Nothing
            Finally
                pending = Nothing
            End Try
        End Function

        Friend Function TakePending() As RepositoryItem
            Dim item = pending
            pending = Nothing
            Return item
        End Function

        Private Class InPlaceTextEdit
            Inherits TextEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceMemoEdit
            Inherits MemoEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceButtonEdit
            Inherits ButtonEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceComboBoxEdit
            Inherits ComboBoxEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceLookUpEdit
            Inherits LookUpEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceDateEdit
            Inherits DateEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class

        Private Class InPlaceCalcEdit
            Inherits CalcEdit
            Friend Overrides Function CreateRepositoryItem() As RepositoryItem
                Return TakePending()
            End Function
        End Class
    End Module

#End Region

End Namespace
