' Stands in for DevExpress WinForms (DevExpress.XtraGrid), which is not to be had here: the grid
' control, which shows the rows of its DataSource through its MainView in a plain Windows Forms
' DataGridView, with the summaries, format rules and levels that its views keep; a master row opens its
' child rows in its level's view beneath the rows.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    ''' <summary>
    ''' The grid: it shows the rows of DataSource (a DataTable, DataView or list) as its MainView says,
    ''' in a DataGridView that fills it, with a find box above and a footer of summaries below when the
    ''' view asks for them. The DataGridView's key and mouse events are raised as the grid's own.
    ''' </summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private fDataSource As Object
        Private fMainView As BaseView
        Private initializing As Boolean
        Private detail As GridControl
        Private detailRow As Object

        Friend ReadOnly Table As GridTable
        Friend ReadOnly Footer As GridFooter
        Friend ReadOnly FindPanel As New Panel With {.Dock = DockStyle.Top, .Height = 26, .Visible = False}
        Friend ReadOnly FindBox As New TextBox With {.Dock = DockStyle.Fill}

        Public Sub New()
            Table = New GridTable(Me) With {.Dock = DockStyle.Fill}
            Footer = New GridFooter(Me) With {.Dock = DockStyle.Bottom, .Height = 22, .Visible = False}
            FindPanel.Padding = New Padding(4, 2, 4, 2)
            FindPanel.Controls.Add(FindBox)
            FindPanel.Controls.Add(New Label With {.Text = "Find:", .Dock = DockStyle.Left, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft})
            Controls.Add(Table)
            Controls.Add(Footer)
            Controls.Add(FindPanel)
            Size = New Size(400, 200)
            ViewCollection = New ViewCollection(Me)
            AddHandler FindBox.TextChanged, Sub() ShownView?.SetFindText(FindBox.Text)
        End Sub

        Public ReadOnly Property ViewCollection As ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator
        Public ReadOnly Property LevelTree As New GridLevelNode

        ''' <summary>The rows to show: a DataTable, DataView, typed table or list.</summary>
        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                If detail IsNot Nothing Then detail.Visible = False
                If Not initializing Then fMainView?.OnDataSourceChanged()
            End Set
        End Property

        ''' <summary>The view the grid shows; it joins the grid's views.</summary>
        Public Property MainView As BaseView
            Get
                Return fMainView
            End Get
            Set(value As BaseView)
                If value Is fMainView Then Return
                Dim old = fMainView
                fMainView = value
                If value IsNot Nothing Then
                    If value.GridControl IsNot Me Then value.GridControl = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                End If
                If Not initializing Then
                    old?.OnDataSourceChanged()
                    value?.OnDataSourceChanged()
                End If
            End Set
        End Property

        ''' <summary>The view that has the focus: the main view.</summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return fMainView
            End Get
        End Property

        Friend ReadOnly Property ShownView As GridView
            Get
                Return TryCast(fMainView, GridView)
            End Get
        End Property

        ''' <summary>The level whose relation gives a row of the data source child rows; Nothing when none does.</summary>
        Friend Function LevelOf(ByVal row As Object) As GridLevelNode
            Dim rowView = TryCast(row, DataRowView)
            If rowView Is Nothing Then Return Nothing
            Return LevelTree.Nodes.FirstOrDefault(Function(n) n.LevelTemplate IsNot Nothing AndAlso rowView.Row.Table.ChildRelations.Contains(n.RelationName) AndAlso
                                                      rowView.Row.GetChildRows(n.RelationName).Length > 0)
        End Function

        Friend Function IsDetailShown(ByVal row As Object) As Boolean
            Return detail IsNot Nothing AndAlso detail.Visible AndAlso Equals(detailRow, ColumnView.RowKey(row))
        End Function

        ''' <summary>Shows a master row's child rows through its level's view beneath the rows, or hides them when shown.</summary>
        Friend Sub ToggleDetail(ByVal row As Object)
            Dim level = LevelOf(row)
            If level Is Nothing Then Return
            If detail Is Nothing Then
                detail = New GridControl With {.Dock = DockStyle.Bottom, .Visible = False}
                Controls.Add(detail)
            End If
            If IsDetailShown(row) Then
                detail.Visible = False
            Else
                detailRow = ColumnView.RowKey(row)
                detail.Height = Height \ 2
                detail.MainView = level.LevelTemplate
                detail.DataSource = DirectCast(row, DataRowView).CreateChildView(level.RelationName)
                detail.Visible = True
            End If
            Table.Invalidate()
        End Sub

        ''' <summary>Reads the data source's rows again.</summary>
        Public Sub RefreshDataSource()
            TryCast(fMainView, ColumnView)?.RefreshData()
        End Sub

        ''' <summary>Finishes setting the grid up, so that its rows can be read before it is shown.</summary>
        Public Sub ForceInitialize()
            If initializing Then EndInit()
        End Sub

        ''' <summary>Writes the rows of the main view, as shown, to an Excel file.</summary>
        Public Sub ExportToXls(ByVal filePath As String)
            ShownView?.ExportToXls(filePath)
        End Sub

        ''' <summary>Shows the main view's rows, as shown, in a print preview.</summary>
        Public Sub ShowPrintPreview()
            ShownView?.ShowPrintPreview()
        End Sub

        Friend Sub RaiseGridKeyDown(ByVal e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub RaiseGridKeyUp(ByVal e As KeyEventArgs)
            OnKeyUp(e)
        End Sub

        Friend Sub RaiseGridClick(ByVal e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseGridDoubleClick(ByVal e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            fMainView?.OnDataSourceChanged()
        End Sub
    End Class

    ''' <summary>The views of a grid; the first one added becomes the main view when none is set.</summary>
    Public Class ViewCollection
        Inherits Collection(Of BaseView)

        Private ReadOnly owner As GridControl

        Friend Sub New(ByVal owner As GridControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal views() As BaseView)
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseView)
            MyBase.InsertItem(index, item)
            If item.GridControl IsNot owner Then item.GridControl = owner
            If owner.MainView Is Nothing Then owner.MainView = item
        End Sub
    End Class

    ''' <summary>The bar of record buttons below a grid, which the grids here do not show.</summary>
    Public Class GridControlNavigator
        Public Property Margin As Padding
    End Class

    ''' <summary>A level of the grid's detail views: the relation whose rows it shows and the view that shows them.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)

        Public Sub AddRange(ByVal nodes() As GridLevelNode)
            For Each n In nodes
                Add(n)
            Next
        End Sub

        Public Overloads Function Add(ByVal relationName As String, ByVal template As BaseView) As GridLevelNode
            Dim node As New GridLevelNode With {.RelationName = relationName, .LevelTemplate = template}
            Add(node)
            Return node
        End Function
    End Class

#Region "Summaries and format rules"

    ''' <summary>
    ''' A total over the shown rows of a field: its sum or the number of rows, shown through DisplayFormat
    ''' (a .NET composite format such as "SUM={0:n2}").
    ''' </summary>
    Public Class GridSummaryItem
        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Friend Property SummaryType As SummaryItemType
        Friend Property FieldName As String
        Friend Property DisplayFormat As String

        ''' <summary>The total over the given rows of the view.</summary>
        Friend Function Compute(ByVal view As ColumnView, ByVal rowHandles As IEnumerable(Of Integer)) As Object
            If SummaryType = SummaryItemType.Count Then Return rowHandles.Count()
            Dim total = 0D
            For Each handle In rowHandles
                Dim value = view.GetRowCellValue(handle, FieldName)
                Dim number As Decimal
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Decimal.TryParse(Convert.ToString(value), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then total += number
            Next
            Return total
        End Function

        ''' <summary>The total as text, through DisplayFormat.</summary>
        Friend Function GetText(ByVal view As ColumnView, ByVal rowHandles As IEnumerable(Of Integer)) As String
            Dim value = Compute(view, rowHandles)
            Dim format = If(String.IsNullOrEmpty(DisplayFormat), "{0}", DisplayFormat)
            If Not format.Contains("{") Then format = "{0:" & format & "}"
            Try
                Return String.Format(format, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    ''' <summary>A total shown under its column in the view's footer.</summary>
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    ''' <summary>A total of each group's rows, shown in the group row.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As GridColumn, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub

        Friend Property ShowInGroupColumnFooter As GridColumn
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)

        Public Sub AddRange(ByVal items() As GridSummaryItem)
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A rule that gives cells an appearance when the value of Column in their row meets Rule: the cells of
    ''' ColumnApplyTo (or of Column when it is not set), or the whole row with ApplyToRow.
    ''' </summary>
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Rule As XtraEditors.FormatConditionRuleValue

        ''' <summary>Whether the rule colours this cell of the row.</summary>
        Friend Function AppliesTo(ByVal view As ColumnView, ByVal rowHandle As Integer, ByVal cellColumn As GridColumn) As Boolean
            If Rule Is Nothing OrElse Column Is Nothing Then Return False
            If Not ApplyToRow AndAlso cellColumn IsNot If(ColumnApplyTo, Column) Then Return False
            Return Rule.Matches(view.GetRowCellValue(rowHandle, Column))
        End Function
    End Class

    Public Class GridFormatRuleCollection
        Inherits Collection(Of GridFormatRule)
    End Class

#End Region

End Namespace
