' Stands in for Excel's COM automation object (Microsoft.Office.Interop.Excel.Application, ProgId
' "Excel.Application"). There is no Excel here: the workbooks are real .xlsx files read and written
' through ClosedXML, and no window is shown.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application
    Private ReadOnly BookList As New List(Of Workbook)
    Private BookCount As Integer

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    Public ReadOnly Property Workbooks As Workbooks

    ''' <summary>Number of sheets that Workbooks.Add gives a new workbook.</summary>
    Public Property SheetsInNewWorkbook As Integer = 1

    ' Window and prompt settings are only kept: there is no window and no prompt.
    Public Property Visible As Boolean
    Public Property DisplayAlerts As Boolean = True
    Public Property WindowState As XlWindowState = XlWindowState.xlNormal
    Public Property Caption As String = "Excel"
    Public Property UserControl As Boolean

    ''' <summary>The application itself, as for Excel.</summary>
    Public ReadOnly Property Parent As Application
        Get
            Return Me
        End Get
    End Property

    ''' <summary>There is no window, so its handle is 0.</summary>
    Public ReadOnly Property Hwnd As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property WorksheetFunction As New WorksheetFunction

    ''' <summary>The sheet shown in the workbook opened or added last.</summary>
    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            Return ActiveWorkbook.ActiveSheet
        End Get
    End Property

    Public ReadOnly Property Sheets As Sheets
        Get
            Return ActiveWorkbook.Sheets
        End Get
    End Property

    Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
        Get
            Return ActiveSheet.Range(Cell1)
        End Get
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return ActiveSheet.Cells
        End Get
    End Property

    ''' <summary>Closes every workbook without saving.</summary>
    Public Sub Quit()
        BookList.Clear()
    End Sub

    Friend ReadOnly Property Books As List(Of Workbook)
        Get
            Return BookList
        End Get
    End Property

    Friend ReadOnly Property ActiveWorkbook As Workbook
        Get
            Return BookList(BookList.Count - 1)
        End Get
    End Property

    Friend Function NextBookName() As String
        BookCount += 1
        Return "Book" & BookCount
    End Function
End Class

Public Enum XlWindowState
    xlNormal
    xlMaximized
End Enum

Public Enum XlFileFormat
    xlWorkbookNormal
End Enum

Public Enum XlSaveAsAccessMode
    xlExclusive
End Enum
