' Stands in for Excel's Workbooks, Workbook and Sheets automation objects: each workbook is a
' ClosedXML workbook, loaded from and saved to a real .xlsx file.
Imports System.IO
Imports ClosedXML.Excel

Public Class Workbooks
    Private ReadOnly App As Application

    Friend Sub New(ByVal app As Application)
        Me.App = app
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return App.Books.Count
        End Get
    End Property

    ''' <summary>The workbook at a 1-based position, or of that name.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Workbook
        Get
            If TypeOf Index Is String Then
                Return App.Books.First(Function(b) String.Equals(b.Name, Index, StringComparison.OrdinalIgnoreCase))
            End If
            Return App.Books(CInt(Index) - 1)
        End Get
    End Property

    ''' <summary>A new workbook of SheetsInNewWorkbook sheets, named Sheet1, Sheet2…</summary>
    Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
        Dim book As New XLWorkbook
        For i As Integer = 1 To App.SheetsInNewWorkbook
            book.Worksheets.Add("Sheet" & i)
        Next
        Return Keep(New Workbook(App, book, App.NextBookName(), Nothing))
    End Function

    ''' <summary>
    ''' Loads an .xlsx file; one opened ReadOnly is not saved back to it. The file is not held
    ''' open: ClosedXML keeps reading the copy in memory that it was loaded from, so that stream
    ''' stays undisposed.
    ''' </summary>
    Public Function Open(ByVal Filename As String, Optional ByVal [ReadOnly] As Object = Nothing) As Workbook
        Dim book As New XLWorkbook(New MemoryStream(File.ReadAllBytes(Filename)))
        Return Keep(New Workbook(App, book, Path.GetFileName(Filename), If(Given([ReadOnly]) AndAlso CBool([ReadOnly]), Nothing, Filename)))
    End Function

    ''' <summary>Closes every workbook without saving.</summary>
    Public Sub Close()
        App.Books.Clear()
    End Sub

    Friend Shared Function Given(ByVal value As Object) As Boolean
        Return value IsNot Nothing AndAlso Not TypeOf value Is System.Reflection.Missing
    End Function

    Private Function Keep(ByVal book As Workbook) As Workbook
        App.Books.Add(book)
        Return book
    End Function
End Class

Public Class Workbook
    Friend ReadOnly Book As XLWorkbook
    Private FilePath As String

    Friend Sub New(ByVal app As Application, ByVal book As XLWorkbook, ByVal name As String, ByVal filePath As String)
        Application = app
        Me.Book = book
        Me.Name = name
        Me.FilePath = filePath
        Sheets = New Sheets(Me)
    End Sub

    Public ReadOnly Property Application As Application
    Public ReadOnly Property Name As String
    Public ReadOnly Property Sheets As Sheets

    Public ReadOnly Property Worksheets As Sheets
        Get
            Return Sheets
        End Get
    End Property

    ''' <summary>
    ''' Writes the workbook to Filename as .xlsx, whatever FileFormat asks for, and names the
    ''' workbook after the file. An existing file is overwritten.
    ''' </summary>
    Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing,
                      Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing,
                      Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlExclusive,
                      Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                      Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                      Optional ByVal Local As Object = Nothing)
        ' ClosedXML reads back from the stream it last saved to, so that stream stays undisposed.
        Dim saved As New MemoryStream
        Book.SaveAs(saved)
        File.WriteAllBytes(CStr(Filename), saved.ToArray())
        FilePath = CStr(Filename)
        _Name = Path.GetFileName(FilePath)
    End Sub

    ''' <summary>
    ''' Removes the workbook from Workbooks. With SaveChanges True it is first saved to Filename,
    ''' or to the file it was saved to or opened from (not ReadOnly); a workbook that has neither is
    ''' not saved.
    ''' </summary>
    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
        If Workbooks.Given(SaveChanges) AndAlso CBool(SaveChanges) Then
            If Workbooks.Given(Filename) Then
                SaveAs(Filename)
            ElseIf FilePath IsNot Nothing Then
                SaveAs(FilePath)
            End If
        End If
        Application.Books.Remove(Me)
    End Sub

    ''' <summary>The sheet that is shown: the active tab of the file, or the first sheet.</summary>
    Friend ReadOnly Property ActiveSheet As Worksheet
        Get
            Dim sheet As IXLWorksheet = Book.Worksheets.FirstOrDefault(Function(s) s.TabActive)
            Return New Worksheet(If(sheet, Book.Worksheet(1)))
        End Get
    End Property
End Class

Public Class Sheets
    Private ReadOnly Owner As Workbook

    Friend Sub New(ByVal owner As Workbook)
        Me.Owner = owner
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Owner.Book.Worksheets.Count
        End Get
    End Property

    ''' <summary>The sheet at a 1-based position, or of that name.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
        Get
            If TypeOf Index Is String Then
                Return New Worksheet(Owner.Book.Worksheet(CStr(Index)))
            End If
            Return New Worksheet(Owner.Book.Worksheet(CInt(Index)))
        End Get
    End Property

    ''' <summary>Inserts a new sheet before the active one and makes it the active sheet.</summary>
    Public Function Add() As Worksheet
        Dim number As Integer = Count + 1
        Do While Owner.Book.Worksheets.Contains("Sheet" & number)
            number += 1
        Loop
        Dim sheet As IXLWorksheet = Owner.Book.Worksheets.Add("Sheet" & number, Owner.ActiveSheet.Sheet.Position)
        sheet.SetTabActive()
        Return New Worksheet(sheet)
    End Function
End Class
