' Stands in for DevExpress WinForms (DevExpress.XtraGrid.Views.Base), which is not to be had here: a
' view of a grid's data source, with its columns and its rows reached by row handle: data rows are
' numbered 0 to RowCount - 1 in the order shown (sorted, grouped, filtered), group rows -1, -2, ...
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [Default]
        ShowForFocusedRow
        ShowAlways
    End Enum

    Public Enum ScrollVisibility
        Auto
        Always
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
    End Enum

    ''' <summary>What every view has: its name, the grid that shows it, and the loading state of the designer.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private fGridControl As GridControl
        Private loading As Integer

        Public Property Name As String = ""

        ''' <summary>The grid the view belongs to; it joins the grid's views.</summary>
        Public Property GridControl As GridControl
            Get
                Return fGridControl
            End Get
            Set(value As GridControl)
                fGridControl = value
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
            End Set
        End Property

        ''' <summary>Whether the grid shows this view (it is the grid's MainView).</summary>
        Friend ReadOnly Property IsShown As Boolean
            Get
                Return fGridControl IsNot Nothing AndAlso fGridControl.MainView Is Me
            End Get
        End Property

        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return loading > 0
            End Get
        End Property

        ''' <summary>The grid's data source changed, or the grid started showing this view.</summary>
        Friend Overridable Sub OnDataSourceChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            loading += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            loading = Math.Max(0, loading - 1)
            If loading = 0 Then OnEndInit()
        End Sub

        Friend Overridable Sub OnEndInit()
        End Sub
    End Class

    ''' <summary>A group row: the rows that share the value of a grouping column (and of the levels above).</summary>
    Friend Class GroupRowInfo
        Public Property Level As Integer
        Public Property Column As GridColumn
        Public Property Value As Object
        Public Property Key As String = ""
        Public ReadOnly Property Children As New List(Of Integer)
        ''' <summary>The data rows below it, at any depth.</summary>
        Public ReadOnly Property DataRows As New List(Of Integer)
    End Class

    ''' <summary>
    ''' A view with columns over the rows of the grid's data source: it reads and writes the rows by row
    ''' handle, keeps the focused row and column, the sorting, grouping and filter, and raises the events
    ''' of the rows and their editing.
    ''' </summary>
    Public Class ColumnView
        Inherits BaseView

        Friend Const InvalidRowHandle As Integer = Integer.MinValue

        Private fList As IList
        Private booleanFields As New HashSet(Of String)
        Private Shared ReadOnly BooleanEditor As New RepositoryItemCheckEdit
        Private fFilter As String = ""
        Private fFocusedRowHandle As Integer = InvalidRowHandle
        Private fFocusedColumn As GridColumn
        Private updateLevel As Integer
        Private lastEditedRow As Object

        ''' <summary>Data rows in the order shown: handle = index.</summary>
        Friend ReadOnly DataRows As New List(Of Object)
        ''' <summary>Group rows: handle -1 is the first.</summary>
        Friend ReadOnly GroupRows As New List(Of GroupRowInfo)
        ''' <summary>The handles of the rows on screen, top to bottom (children of collapsed groups left out).</summary>
        Friend ReadOnly ShownRows As New List(Of Integer)
        ''' <summary>The keys (see RowKey) of the selected rows and the keys of the selected group rows.</summary>
        Friend ReadOnly SelectedKeys As New HashSet(Of Object)
        ''' <summary>The keys of the group rows that show their rows.</summary>
        Friend ReadOnly ExpandedGroups As New HashSet(Of String)
        ''' <summary>The text typed in the find panel: only rows that show it somewhere are shown.</summary>
        Friend FindText As String = ""
        Private ReadOnly unboundValues As New Dictionary(Of Object, Dictionary(Of GridColumn, Object))

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection

        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event InvalidRowException As InvalidRowExceptionEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler

#Region "Data source and rows"

        ''' <summary>The list the view shows: for a table, its default view.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return fList
            End Get
        End Property

        ''' <summary>The number of data rows that pass the filter (group rows not counted).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return DataRows.Count
            End Get
        End Property

        ''' <summary>A filter in the form of a column expression, e.g. "[qAssetClass] = 'EQ'".</summary>
        Public Property ActiveFilterString As String
            Get
                Return fFilter
            End Get
            Set(value As String)
                fFilter = If(value, "")
                RefreshRows()
            End Set
        End Property

        Friend Overrides Sub OnDataSourceChanged()
            Dim source = If(IsShown, GridControl.DataSource, Nothing)
            Dim list As IList = Nothing
            If source IsNot Nothing Then list = TryCast(ListBindingHelper.GetList(source), IList)
            If list IsNot fList Then
                Dim oldBinding = TryCast(fList, IBindingList)
                If oldBinding IsNot Nothing Then RemoveHandler oldBinding.ListChanged, AddressOf List_ListChanged
                fList = list
                Dim binding = TryCast(fList, IBindingList)
                If binding IsNot Nothing Then AddHandler binding.ListChanged, AddressOf List_ListChanged
                unboundValues.Clear()
                SelectedKeys.Clear()
                ExpandedGroups.Clear()
                booleanFields = New HashSet(Of String)(ListBindingHelper.GetListItemProperties(fList).Cast(Of PropertyDescriptor)().
                    Where(Function(p) p.PropertyType Is GetType(Boolean)).Select(Function(p) p.Name), StringComparer.OrdinalIgnoreCase)
                If fList IsNot Nothing AndAlso Columns.Count = 0 Then PopulateColumns()
            End If
            RefreshRows()
        End Sub

        ''' <summary>A view with no columns shows every field of its rows, a Boolean one as a check box.</summary>
        Private Sub PopulateColumns()
            Dim index = 0
            For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(fList)
                Columns.Add(New GridColumn With {.FieldName = p.Name, .Caption = p.DisplayName, .Name = "col" & p.Name, .VisibleIndex = index})
                index += 1
            Next
        End Sub

        Private Sub List_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                OnRowsChanged()
            Else
                RefreshRows()
            End If
        End Sub

        ''' <summary>Values of shown rows changed: the grid paints them anew.</summary>
        Friend Overridable Sub OnRowsChanged()
        End Sub

        ''' <summary>The rows to show changed (their number, order or grouping).</summary>
        Friend Overridable Sub OnRowListChanged()
        End Sub

        ''' <summary>A column was added, removed or changed.</summary>
        Friend Overridable Sub OnColumnChanged(ByVal column As GridColumn)
        End Sub

        Friend Sub OnSortChanged()
            If Not IsLoading Then RefreshRows()
        End Sub

        Friend Overrides Sub OnEndInit()
            RefreshRows()
        End Sub

        ''' <summary>
        ''' Builds the rows to show: the source's rows that pass the filter, sorted by the sorting columns
        ''' (grouping columns first), with a group row before each run of rows that share a group value.
        ''' The focused row stays on the same data row or group row where it can.
        ''' </summary>
        Friend Sub RefreshRows()
            If IsLoading OrElse updateLevel > 0 Then Return
            Dim focusedKey = If(IsDataRow(fFocusedRowHandle), RowKey(DataRows(fFocusedRowHandle)), GetGroup(fFocusedRowHandle)?.Key)
            Dim oldHandle = fFocusedRowHandle
            DataRows.Clear()
            GroupRows.Clear()
            ShownRows.Clear()
            If fList IsNot Nothing Then
                Dim passing = FilterRows()
                Dim items As IEnumerable(Of Object) = fList.Cast(Of Object)().Where(Function(r) passing Is Nothing OrElse passing.Contains(RowKey(r)))
                If FindText <> "" Then items = items.Where(AddressOf ShowsFindText)
                Dim ordered As IOrderedEnumerable(Of Object) = Nothing
                For Each info In SortInfo.Where(Function(s) s.SortOrder <> ColumnSortOrder.None OrElse SortInfo.IndexOf(s) < SortInfo.GroupCount).ToList()
                    Dim column = info.Column
                    Dim descending = info.SortOrder = ColumnSortOrder.Descending
                    Dim keyOf As Func(Of Object, Object) = Function(r) GetValue(r, column)
                    If ordered Is Nothing Then
                        ordered = If(descending, items.OrderByDescending(keyOf, ValueComparer.Instance), items.OrderBy(keyOf, ValueComparer.Instance))
                    Else
                        ordered = If(descending, ordered.ThenByDescending(keyOf, ValueComparer.Instance), ordered.ThenBy(keyOf, ValueComparer.Instance))
                    End If
                Next
                DataRows.AddRange(If(ordered, items))
                BuildGroups()
            End If
            Dim newHandle = InvalidRowHandle
            If focusedKey IsNot Nothing Then
                For i = 0 To DataRows.Count - 1
                    If Equals(RowKey(DataRows(i)), focusedKey) Then newHandle = i : Exit For
                Next
                Dim groupIndex = GroupRows.FindIndex(Function(g) Equals(g.Key, focusedKey))
                If groupIndex >= 0 Then newHandle = -(groupIndex + 1)
            End If
            If newHandle = InvalidRowHandle AndAlso ShownRows.Count > 0 Then
                newHandle = If(oldHandle >= 0 AndAlso oldHandle < DataRows.Count, oldHandle, ShownRows(0))
            End If
            fFocusedRowHandle = newHandle
            OnRowListChanged()
            If newHandle <> oldHandle Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(oldHandle, newHandle))
        End Sub

        ''' <summary>The keys of the rows that pass ActiveFilterString (Nothing: all rows pass).</summary>
        Private Function FilterRows() As HashSet(Of Object)
            If fFilter.Trim() = "" Then Return Nothing
            Dim table As DataTable = Nothing
            Dim view = TryCast(fList, DataView)
            If view IsNot Nothing Then table = view.Table
            If table Is Nothing Then Return Nothing
            Try
                Return New HashSet(Of Object)(table.Select(fFilter))
            Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException
                Return Nothing
            End Try
        End Function

        Private Function ShowsFindText(ByVal row As Object) As Boolean
            For Each column In Columns.Where(Function(c) c.Visible)
                Dim text = GetDisplayText(row, column, -1)
                If text IsNot Nothing AndAlso text.IndexOf(FindText, StringComparison.CurrentCultureIgnoreCase) >= 0 Then Return True
            Next
            Return False
        End Function

        Private Sub BuildGroups()
            Dim groupColumns = SortInfo.Take(SortInfo.GroupCount).Select(Function(s) s.Column).ToList()
            If groupColumns.Count = 0 Then
                ShownRows.AddRange(Enumerable.Range(0, DataRows.Count))
                Return
            End If
            Dim open(groupColumns.Count - 1) As GroupRowInfo
            For handle = 0 To DataRows.Count - 1
                Dim row = DataRows(handle)
                Dim changedLevel = -1
                For level = 0 To groupColumns.Count - 1
                    If open(level) Is Nothing OrElse Not ValueComparer.SameValue(open(level).Value, GetValue(row, groupColumns(level))) Then
                        changedLevel = level
                        Exit For
                    End If
                Next
                If changedLevel >= 0 Then
                    For level = changedLevel To groupColumns.Count - 1
                        Dim value = GetValue(row, groupColumns(level))
                        Dim group As New GroupRowInfo With {.Level = level, .Column = groupColumns(level), .Value = value,
                            .Key = If(level > 0, open(level - 1).Key & "|", "") & Convert.ToString(value)}
                        GroupRows.Add(group)
                        If level > 0 Then open(level - 1).Children.Add(-GroupRows.Count)
                        open(level) = group
                    Next
                End If
                open(groupColumns.Count - 1).Children.Add(handle)
                For level = 0 To groupColumns.Count - 1
                    open(level).DataRows.Add(handle)
                Next
            Next
            For i = 0 To GroupRows.Count - 1
                If GroupRows(i).Level = 0 Then AddShown(-(i + 1))
            Next
        End Sub

        Private Sub AddShown(ByVal handle As Integer)
            ShownRows.Add(handle)
            If handle >= 0 Then Return
            Dim group = GroupRows(-handle - 1)
            If Not ExpandedGroups.Contains(group.Key) Then Return
            For Each child In group.Children
                AddShown(child)
            Next
        End Sub

        ''' <summary>The identity of a row that survives rebuilding the list: the DataRow of a DataRowView.</summary>
        Friend Shared Function RowKey(ByVal row As Object) As Object
            Dim rowView = TryCast(row, DataRowView)
            Return If(rowView Is Nothing, row, rowView.Row)
        End Function

        Friend Function IsDataRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < DataRows.Count
        End Function

        Friend Function GetGroup(ByVal rowHandle As Integer) As GroupRowInfo
            If rowHandle < 0 AndAlso rowHandle > InvalidRowHandle AndAlso -rowHandle <= GroupRows.Count Then Return GroupRows(-rowHandle - 1)
            Return Nothing
        End Function

        ''' <summary>A field of a row, or the value the view keeps for an unbound column (or one that names no field).</summary>
        Friend Function GetValue(ByVal row As Object, ByVal column As GridColumn) As Object
            If column.IsUnbound OrElse column.FieldName = "" Then
                Dim values As Dictionary(Of GridColumn, Object) = Nothing
                Dim value As Object = Nothing
                If unboundValues.TryGetValue(RowKey(row), values) AndAlso values.TryGetValue(column, value) Then Return value
                Return Nothing
            End If
            Return RepositoryItemLookUpEditBase.GetFieldValue(row, column.FieldName)
        End Function

        ''' <summary>Writes a field of a row (Nothing is stored as DBNull); True when the value changed.</summary>
        Friend Function SetValue(ByVal row As Object, ByVal column As GridColumn, ByVal fieldName As String, ByVal value As Object) As Boolean
            If column IsNot Nothing AndAlso column.IsUnbound Then
                Dim key = RowKey(row)
                If Not unboundValues.ContainsKey(key) Then unboundValues(key) = New Dictionary(Of GridColumn, Object)
                Dim old As Object = Nothing
                unboundValues(key).TryGetValue(column, old)
                unboundValues(key)(column) = value
                OnRowsChanged()
                Return Not ValueComparer.SameValue(old, value)
            End If
            Dim oldValue = RepositoryItemLookUpEditBase.GetFieldValue(row, fieldName)
            Dim rowView = TryCast(row, DataRowView)
            If rowView IsNot Nothing Then
                If Not rowView.Row.Table.Columns.Contains(fieldName) Then Return False
                Dim stored = If(value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso rowView.Row.Table.Columns(fieldName).DataType IsNot GetType(String)), DBNull.Value, value)
                rowView(fieldName) = stored
                lastEditedRow = row
            Else
                Dim prop = TypeDescriptor.GetProperties(row).Find(fieldName, True)
                If prop Is Nothing OrElse prop.IsReadOnly Then Return False
                prop.SetValue(row, value)
                OnRowsChanged()
            End If
            Return Not ValueComparer.SameValue(oldValue, RepositoryItemLookUpEditBase.GetFieldValue(row, fieldName))
        End Function

        ''' <summary>The text a cell shows: through its editor's settings or the column's display format.</summary>
        Friend Overridable Function GetDisplayText(ByVal row As Object, ByVal column As GridColumn, ByVal rowHandle As Integer) As String
            Dim value = GetValue(row, column)
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim item = GetCellEditor(rowHandle, column)
            If column.DisplayFormat.FormatType <> FormatType.None AndAlso column.DisplayFormat.FormatString <> "" AndAlso
               (item Is Nothing OrElse Not (TypeOf item Is RepositoryItemLookUpEditBase OrElse TypeOf item Is RepositoryItemRadioGroup)) Then
                Return column.DisplayFormat.GetDisplayText(value)
            End If
            If item IsNot Nothing Then Return item.GetDisplayText(value)
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d"), d.ToString("g"))
            End If
            Return Convert.ToString(value)
        End Function

        ''' <summary>The editor of a cell: the column's, unless a handler of the grid view gives another.</summary>
        Friend Overridable Function GetCellEditor(ByVal rowHandle As Integer, ByVal column As GridColumn) As RepositoryItem
            Return GetColumnEditor(column)
        End Function

        ''' <summary>The column's editor; a column of a Boolean field that sets none has a check box.</summary>
        Friend Function GetColumnEditor(ByVal column As GridColumn) As RepositoryItem
            Return If(column.ColumnEdit, If(booleanFields.Contains(column.FieldName), BooleanEditor, Nothing))
        End Function

#End Region

#Region "Reading and writing cells"

        Friend Function ColumnOf(ByVal fieldName As String) As GridColumn
            Return Columns.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>The row object of a data row (a DataRowView for a table); Nothing for other handles.</summary>
        Public Function GetRow(ByVal rowHandle As Integer) As Object
            Return If(IsDataRow(rowHandle), DataRows(rowHandle), Nothing)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(fFocusedRowHandle)
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim rowView = TryCast(GetRow(rowHandle), DataRowView)
            Return If(rowView Is Nothing, Nothing, rowView.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(fFocusedRowHandle)
        End Function

        ''' <summary>A cell's value; a group row gives the value of its grouping column.</summary>
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            If IsDataRow(rowHandle) Then Return GetValue(DataRows(rowHandle), column)
            Dim group = GetGroup(rowHandle)
            If group IsNot Nothing AndAlso group.Column Is column Then Return group.Value
            Return Nothing
        End Function

        ''' <summary>A field's value, whether or not a column shows the field.</summary>
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim column = ColumnOf(fieldName)
            If column IsNot Nothing Then Return GetRowCellValue(rowHandle, column)
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return RepositoryItemLookUpEditBase.GetFieldValue(DataRows(rowHandle), fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(fFocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(fFocusedRowHandle, fieldName)
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return ""
            Return GetDisplayText(DataRows(rowHandle), column, rowHandle)
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Dim column = ColumnOf(fieldName)
            If column IsNot Nothing Then Return GetRowCellDisplayText(rowHandle, column)
            If Not IsDataRow(rowHandle) Then Return ""
            Return Convert.ToString(RepositoryItemLookUpEditBase.GetFieldValue(DataRows(rowHandle), fieldName))
        End Function

        ''' <summary>Writes a cell; when its value changes, CellValueChanged is raised for it.</summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return
            If SetValue(DataRows(rowHandle), column, column.FieldName, value) Then
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            End If
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim column = ColumnOf(fieldName)
            If column IsNot Nothing Then
                SetRowCellValue(rowHandle, column, value)
            ElseIf IsDataRow(rowHandle) Then
                SetValue(DataRows(rowHandle), Nothing, fieldName, value)
            End If
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(fFocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(fFocusedRowHandle, fieldName, value)
        End Sub

        ''' <summary>The index in the data source of a data row (-1 for other handles).</summary>
        Public Function ViewRowHandleToDataSourceIndex(ByVal rowHandle As Integer) As Integer
            If Not IsDataRow(rowHandle) OrElse fList Is Nothing Then Return -1
            Return fList.IndexOf(DataRows(rowHandle))
        End Function

        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return ViewRowHandleToDataSourceIndex(fFocusedRowHandle)
        End Function

#End Region

#Region "Focus, editing of rows, refreshing"

        ''' <summary>The focused row; setting another raises FocusedRowChanged and ends the edit of the row left.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return fFocusedRowHandle
            End Get
            Set(value As Integer)
                If value = fFocusedRowHandle Then Return
                If Not IsDataRow(value) AndAlso GetGroup(value) Is Nothing Then Return
                Dim old = fFocusedRowHandle
                PostRow(old)
                If old <> fFocusedRowHandle Then old = fFocusedRowHandle
                fFocusedRowHandle = value
                OnFocusedRowChanged()
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, value))
            End Set
        End Property

        Public Property FocusedColumn As GridColumn
            Get
                Return fFocusedColumn
            End Get
            Set(value As GridColumn)
                If value Is fFocusedColumn Then Return
                fFocusedColumn = value
                OnFocusedRowChanged()
            End Set
        End Property

        ''' <summary>Moves the grid's current cell to the focused row and column.</summary>
        Friend Overridable Sub OnFocusedRowChanged()
        End Sub

        ''' <summary>
        ''' Sets the focus as the grid's current cell moved, raising FocusedRowChanged. The row left is
        ''' posted after the focus moved, so that the refresh its post brings keeps the row moved to.
        ''' </summary>
        Friend Sub SetFocusFromGrid(ByVal rowHandle As Integer, ByVal column As GridColumn)
            fFocusedColumn = column
            If rowHandle = fFocusedRowHandle Then Return
            Dim old = fFocusedRowHandle
            fFocusedRowHandle = rowHandle
            PostRow(old)
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, fFocusedRowHandle))
        End Sub

        ''' <summary>
        ''' Ends the edit of a row that was added or changed, so that its values go into the table. A
        ''' failure raises InvalidRowException, which shows the error unless a handler says otherwise.
        ''' </summary>
        Private Sub PostRow(ByVal rowHandle As Integer)
            If Not IsDataRow(rowHandle) Then Return
            Dim row = TryCast(DataRows(rowHandle), IEditableObject)
            If row Is Nothing OrElse lastEditedRow IsNot row Then Return
            lastEditedRow = Nothing
            Try
                row.EndEdit()
            Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
                Dim e As New InvalidRowExceptionEventArgs(ex, ex.Message)
                RaiseEvent InvalidRowException(Me, e)
                If e.ExceptionMode = ExceptionMode.DisplayError Then MessageBox.Show(e.ErrorText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>Adds a row to the data source and focuses it; its values go into the table with UpdateCurrentRow.</summary>
        Public Sub AddNewRow()
            Dim binding = TryCast(fList, IBindingList)
            If binding Is Nothing OrElse Not binding.AllowNew Then Return
            PostRow(fFocusedRowHandle)
            Dim row = binding.AddNew()
            lastEditedRow = row
            RefreshRows()
            Dim handle = DataRows.IndexOf(row)
            If handle >= 0 Then FocusedRowHandle = handle
        End Sub

        ''' <summary>Puts the values of the focused row into the data source.</summary>
        Public Sub UpdateCurrentRow()
            PostRow(fFocusedRowHandle)
        End Sub

        Public Sub DeleteRow(ByVal rowHandle As Integer)
            If Not IsDataRow(rowHandle) Then Return
            Dim row = DataRows(rowHandle)
            If lastEditedRow Is row Then lastEditedRow = Nothing
            Dim rowView = TryCast(row, DataRowView)
            If rowView IsNot Nothing Then
                rowView.Delete()
            ElseIf fList IsNot Nothing AndAlso Not fList.IsReadOnly AndAlso Not fList.IsFixedSize Then
                fList.Remove(row)
                RefreshRows()
            End If
        End Sub

        ''' <summary>Stops showing changes until EndDataUpdate.</summary>
        Public Sub BeginDataUpdate()
            updateLevel += 1
        End Sub

        Public Sub EndDataUpdate()
            updateLevel = Math.Max(0, updateLevel - 1)
            If updateLevel = 0 Then RefreshRows()
        End Sub

        ''' <summary>Reads the rows again (sorting, grouping and filtering them anew).</summary>
        Public Sub RefreshData()
            RefreshRows()
        End Sub

        Public Sub RefreshRow(ByVal rowHandle As Integer)
            OnRowsChanged()
        End Sub

        Public Sub ClearSorting()
            SortInfo.ClearSorting()
        End Sub

#End Region

#Region "Raising events"

        Friend Sub RaiseCellValueChanged(ByVal e As CellValueChangedEventArgs)
            RaiseEvent CellValueChanged(Me, e)
        End Sub

        Friend Function RaiseShowingEditor() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, e)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseShownEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseValidatingEditor(ByVal e As BaseContainerValidateEditorEventArgs)
            RaiseEvent ValidatingEditor(Me, e)
        End Sub

        Friend Sub RaiseSelectionChanged()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
        End Sub

        Friend Sub RaiseCustomDrawCell(ByVal e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(ByVal e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseKeyDown(ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Friend Sub RaiseKeyUp(ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub

#End Region

    End Class

    ''' <summary>Orders cell values: empty first, then by value (numbers as numbers), else by text.</summary>
    Friend Class ValueComparer
        Implements IComparer(Of Object)

        Public Shared ReadOnly Instance As New ValueComparer

        Private Shared Function IsEmpty(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value)
        End Function

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer(Of Object).Compare
            If IsEmpty(x) Then Return If(IsEmpty(y), 0, -1)
            If IsEmpty(y) Then Return 1
            If IsNumeric(x) AndAlso IsNumeric(y) AndAlso Not TypeOf x Is String AndAlso Not TypeOf y Is String Then
                Return Convert.ToDecimal(x).CompareTo(Convert.ToDecimal(y))
            End If
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return DirectCast(x, IComparable).CompareTo(y)
            Return String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture)
        End Function

        ''' <summary>Two values are the same when both are empty, equal, or read the same.</summary>
        Friend Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If IsEmpty(a) OrElse IsEmpty(b) Then Return IsEmpty(a) AndAlso IsEmpty(b)
            Return Equals(a, b) OrElse Instance.Compare(a, b) = 0
        End Function
    End Class

#Region "Event arguments"

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Friend ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    ''' <summary>A row's values could not be put into the data source; ExceptionMode says what follows.</summary>
    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs

        Public Sub New(ByVal exception As Exception, ByVal errorText As String)
            Me.Exception = exception
            Me.ErrorText = errorText
        End Sub

        Friend ReadOnly Property Exception As Exception
        Friend Property ErrorText As String
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
    End Class

    Public Delegate Sub InvalidRowExceptionEventHandler(ByVal sender As Object, ByVal e As InvalidRowExceptionEventArgs)

    ''' <summary>A cell about to be drawn: a handler may change the appearance it is drawn with.</summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Friend ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Delegate Sub RowCellCustomDrawEventHandler(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)

    ''' <summary>A part of the view (the footer) about to be drawn; a handler that draws it sets Handled.</summary>
    Public Class RowObjectCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal cache As GraphicsCache, ByVal bounds As Rectangle, ByVal appearance As AppearanceObject)
            Me.Cache = cache
            Me.Bounds = bounds
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Cache As GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Friend ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean

        Public ReadOnly Property Graphics As Graphics
            Get
                Return Cache.Graphics
            End Get
        End Property
    End Class

    Public Delegate Sub RowObjectCustomDrawEventHandler(ByVal sender As Object, ByVal e As RowObjectCustomDrawEventArgs)

#End Region

End Namespace
