' Stands in for Excel's Worksheet, Range, Font and WorksheetFunction automation objects, over the
' cells of a ClosedXML worksheet.
Imports System.Globalization
Imports ClosedXML.Excel

Public Class Worksheet
    Friend ReadOnly Sheet As IXLWorksheet

    Friend Sub New(ByVal sheet As IXLWorksheet)
        Me.Sheet = sheet
    End Sub

    Public Property Name As String
        Get
            Return Sheet.Name
        End Get
        Set(ByVal value As String)
            Sheet.Name = value
        End Set
    End Property

    ''' <summary>An A1 reference: "B2", "A6:Y1000", "C:C" or "3:3".</summary>
    Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
        Get
            Return New Range(Sheet.Range(CStr(Cell1)))
        End Get
    End Property

    ''' <summary>Every cell of the sheet.</summary>
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Sheet.Range(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber))
        End Get
    End Property

    ''' <summary>From the first to the last cell that holds a value; A1 on an empty sheet.</summary>
    Public ReadOnly Property UsedRange As Range
        Get
            Dim used As IXLRange = Sheet.RangeUsed()
            Return New Range(If(used, Sheet.Range("A1")))
        End Get
    End Property
End Class

Public Class Range
    Implements IEnumerable

    Friend ReadOnly Area As IXLRange

    Friend Sub New(ByVal area As IXLRange)
        Me.Area = area
    End Sub

    Private ReadOnly Property FirstRow As Integer
        Get
            Return Area.RangeAddress.FirstAddress.RowNumber
        End Get
    End Property

    Private ReadOnly Property FirstColumn As Integer
        Get
            Return Area.RangeAddress.FirstAddress.ColumnNumber
        End Get
    End Property

    ''' <summary>
    ''' The cell at a 1-based row and column from the range's top left. Setting it sets that
    ''' cell's value.
    ''' </summary>
    Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
        Get
            Return Resize(1, 1, CInt(RowIndex) - 1, CInt(ColumnIndex) - 1)
        End Get
        Set(ByVal value As Object)
            Resize(1, 1, CInt(RowIndex) - 1, CInt(ColumnIndex) - 1).Value = value
        End Set
    End Property

    ''' <summary>
    ''' A cell's value as Excel gives it: Nothing when empty, Double, String, Boolean or Date, the
    ''' result for a formula. A range of several cells gives a 1-based two-dimensional array.
    ''' Setting a two-dimensional array writes it from the top left; any other value goes into
    ''' every cell, read as Excel reads what is typed: "=…" is a formula, a number or date in text
    ''' becomes one unless the cell's format is "@", and "" empties the cell.
    ''' </summary>
    Public Property Value As Object
        Get
            If Area.RowCount() = 1 AndAlso Area.ColumnCount() = 1 Then
                Return ToObject(Area.FirstCell().Value)
            End If
            Dim values As Array = Array.CreateInstance(GetType(Object), {Area.RowCount(), Area.ColumnCount()}, {1, 1})
            For Each cell As IXLCell In Area.Cells()
                values.SetValue(ToObject(cell.Value), cell.Address.RowNumber - FirstRow + 1, cell.Address.ColumnNumber - FirstColumn + 1)
            Next
            Return values
        End Get
        Set(ByVal value As Object)
            Dim table As Array = TryCast(value, Array)
            If table IsNot Nothing AndAlso table.Rank = 2 Then
                For i As Integer = 0 To Math.Min(table.GetLength(0), Area.RowCount()) - 1
                    For j As Integer = 0 To Math.Min(table.GetLength(1), Area.ColumnCount()) - 1
                        Store(Area.Cell(i + 1, j + 1), table.GetValue(i + table.GetLowerBound(0), j + table.GetLowerBound(1)))
                    Next
                Next
            Else
                For Each cell As IXLCell In Area.Cells(False)
                    Store(cell, value)
                Next
            End If
        End Set
    End Property

    Public Property NumberFormat As Object
        Get
            Return Area.FirstCell().Style.NumberFormat.Format
        End Get
        Set(ByVal value As Object)
            Style.NumberFormat.Format = CStr(value)
        End Set
    End Property

    Public ReadOnly Property Font As New Font(Me)

    ''' <summary>The whole rows that the range spans.</summary>
    Public ReadOnly Property EntireRow As Range
        Get
            Return New Range(Area.Worksheet.Range(FirstRow, 1, Area.RangeAddress.LastAddress.RowNumber, XLHelper.MaxColumnNumber))
        End Get
    End Property

    ''' <summary>Absolute reference, e.g. "$C$1" or "$A$1:$B$2".</summary>
    Public ReadOnly Property Address As String
        Get
            If Area.RowCount() = 1 AndAlso Area.ColumnCount() = 1 Then
                Return Area.FirstCell().Address.ToStringFixed()
            End If
            Return Area.RangeAddress.ToStringFixed()
        End Get
    End Property

    ''' <summary>
    ''' Formats go on whole columns or rows as such: a column's or row's format then holds for
    ''' cells written later, and no cell is made for each of its million rows.
    ''' </summary>
    Friend ReadOnly Property Style As IXLStyle
        Get
            Dim last As IXLAddress = Area.RangeAddress.LastAddress
            If FirstRow = 1 AndAlso last.RowNumber = XLHelper.MaxRowNumber Then
                Return Area.Worksheet.Columns(FirstColumn, last.ColumnNumber).Style
            ElseIf FirstColumn = 1 AndAlso last.ColumnNumber = XLHelper.MaxColumnNumber Then
                Return Area.Worksheet.Rows(FirstRow, last.RowNumber).Style
            End If
            Return Area.Style
        End Get
    End Property

    ''' <summary>A range of RowSize rows and ColumnSize columns from the same top left.</summary>
    Public Function Resize(ByVal RowSize As Object, ByVal ColumnSize As Object) As Range
        Return Resize(CInt(RowSize), CInt(ColumnSize), 0, 0)
    End Function

    Private Function Resize(ByVal rows As Integer, ByVal columns As Integer, ByVal rowOffset As Integer, ByVal columnOffset As Integer) As Range
        Dim top As Integer = FirstRow + rowOffset
        Dim left As Integer = FirstColumn + columnOffset
        Return New Range(Area.Worksheet.Range(top, left, top + rows - 1, left + columns - 1))
    End Function

    ''' <summary>Empties the cells' values and formulas; formats stay.</summary>
    Public Sub ClearContents()
        Area.Clear(XLClearOptions.Contents)
    End Sub

    ''' <summary>Widens the range's columns, within the sheet's used cells, to their contents.</summary>
    Public Sub AutoFit()
        Dim used As IXLRange = Area.Worksheet.RangeUsed()
        If used Is Nothing Then Return
        Dim first As Integer = Math.Max(FirstColumn, used.RangeAddress.FirstAddress.ColumnNumber)
        Dim last As Integer = Math.Min(Area.RangeAddress.LastAddress.ColumnNumber, used.RangeAddress.LastAddress.ColumnNumber)
        For column As Integer = first To last
            Area.Worksheet.Column(column).AdjustToContents()
        Next
    End Sub

    ''' <summary>Each cell as a Range, row by row, left to right.</summary>
    Public Iterator Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        For row As Integer = 0 To Area.RowCount() - 1
            For column As Integer = 0 To Area.ColumnCount() - 1
                Yield Resize(1, 1, row, column)
            Next
        Next
    End Function

    Friend Function CountFilled() As Integer
        Return Area.CellsUsed(XLCellsUsedOptions.Contents).Count()
    End Function

    Private Shared Function ToObject(ByVal value As XLCellValue) As Object
        Select Case value.Type
            Case XLDataType.Blank
                Return Nothing
            Case XLDataType.Boolean
                Return value.GetBoolean()
            Case XLDataType.Number
                Return value.GetNumber()
            Case XLDataType.DateTime
                Return value.GetDateTime()
            Case XLDataType.TimeSpan
                Return value.GetTimeSpan().TotalDays
            Case XLDataType.Error
                Return value.GetError().ToString()
            Case Else
                Return value.GetText()
        End Select
    End Function

    Private Shared Sub Store(ByVal cell As IXLCell, ByVal value As Object)
        Dim number As Double
        Dim day As Date
        Dim flag As Boolean
        If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is System.Reflection.Missing Then
            cell.Value = Blank.Value
        ElseIf TypeOf value Is String Then
            Dim text As String = CStr(value)
            If text = "" Then
                cell.Value = Blank.Value
            ElseIf text.StartsWith("=") AndAlso text.Length > 1 Then
                cell.FormulaA1 = text.Substring(1)
            ElseIf cell.Style.NumberFormat.Format = "@" Then
                cell.Value = text
            ElseIf Double.TryParse(text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then
                cell.Value = number
            ElseIf Boolean.TryParse(text, flag) Then
                cell.Value = flag
            ElseIf Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, day) Then
                cell.Value = day
            Else
                cell.Value = text
            End If
        ElseIf TypeOf value Is Date Then
            cell.Value = CDate(value)
        ElseIf TypeOf value Is Boolean Then
            cell.Value = CBool(value)
        ElseIf TypeOf value Is TimeSpan Then
            cell.Value = CType(value, TimeSpan)
        ElseIf IsNumeric(value) Then
            cell.Value = CDbl(value)
        Else
            cell.Value = value.ToString()
        End If
    End Sub
End Class

Public Class Font
    Private ReadOnly Owner As Range

    Friend Sub New(ByVal owner As Range)
        Me.Owner = owner
    End Sub

    Public Property Bold As Boolean
        Get
            Return Owner.Area.FirstCell().Style.Font.Bold
        End Get
        Set(ByVal value As Boolean)
            Owner.Style.Font.Bold = value
        End Set
    End Property
End Class

Public Class WorksheetFunction
    ''' <summary>Counts the cells that are not empty in each range, and each other value given.</summary>
    Public Function CountA(ByVal ParamArray Args() As Object) As Double
        Dim count As Integer
        For Each arg As Object In Args
            If TypeOf arg Is Range Then
                count += CType(arg, Range).CountFilled()
            ElseIf arg IsNot Nothing AndAlso Not TypeOf arg Is System.Reflection.Missing Then
                count += 1
            End If
        Next
        Return count
    End Function
End Class
