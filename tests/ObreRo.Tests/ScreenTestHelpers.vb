Imports System.Reflection
Imports System.Runtime.CompilerServices

''' <summary>What the screen tests read from the stand-in server's journal.</summary>
Public Module ScreenTestHelpers

    ''' <summary>
    ''' The values of the last request of Operation in the journal, one "name = value" line each
    ''' (tables as XML), or "" when the server had none.
    ''' </summary>
    <Extension>
    Public Function Request(ByVal Server As TestServer, ByVal Operation As String) As String
        Dim Lines() As String = Server.Journal.Replace(vbCrLf, vbLf).Split(vbLf)
        Dim Found As Integer = -1
        For i As Integer = 0 To Lines.Length - 1
            If Not Lines(i).StartsWith(" ") AndAlso Lines(i).EndsWith(" " & Operation) Then Found = i
        Next
        If Found < 0 Then Return ""
        Return String.Join(vbLf, Lines.Skip(Found + 1).TakeWhile(Function(Line) Line.StartsWith(" ") OrElse (Line <> "" AndAlso Not Char.IsDigit(Line(0)))).Select(Function(Line) Line.Trim()))
    End Function

    ''' <summary>Clicks a button, answering the modal windows it opens in turn; returns what they said.</summary>
    Public Function Click(ByVal Button As Control, ByVal ParamArray Answers() As Action(Of Form)) As List(Of String)
        Using Answering As New ModalAnswers(Answers)
            CType(Button, IButtonControl).PerformClick()
            Return Answering.Text
        End Using
    End Function

    ''' <summary>Clicks the left mouse button at a point of a control, as the mouse does: the button's down and up messages.</summary>
    Public Sub ClickAt(ByVal Target As Control, ByVal At As Drawing.Point)
        Dim WndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each Msg As Integer In {&H201, &H202}
            WndProc.Invoke(Target, {Message.Create(Target.Handle, Msg, New IntPtr(If(Msg = &H201, 1, 0)), New IntPtr(At.Y << 16 Or At.X))})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Types into a control as the keyboard sends it: each key, then its character.</summary>
    Public Sub TypeInto(ByVal Target As Control, ByVal Typed As String)
        Dim WndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each Key As Char In Typed
            WndProc.Invoke(Target, {Message.Create(Target.Handle, &H100, New IntPtr(If(Key = "-"c, Keys.OemMinus, AscW(Key))), IntPtr.Zero)})
            WndProc.Invoke(Target, {Message.Create(Target.Handle, &H102, New IntPtr(AscW(Key)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Clicks the middle of a grid's cell and types Typed into it.</summary>
    Public Sub ClickCellAndType(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Column As Integer, ByVal Typed As String)
        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Column, Row, False)
        ClickAt(Grid, New Drawing.Point(Cell.Left + Cell.Width \ 2, Cell.Top + Cell.Height \ 2))
        TypeInto(Grid, Typed)
    End Sub

    ''' <summary>
    ''' Writes rows of a typed table as the answer of an operation. Each row is "column=value;…"; the
    ''' columns that may not be empty and are not given get their type's empty value, as a back end's
    ''' row has them.
    ''' </summary>
    <Extension>
    Public Sub WriteRows(ByVal Server As TestServer, ByVal Service As String, ByVal Operation As String, ByVal Table As DataTable, ByVal ParamArray Rows() As String)
        For Each Text As String In Rows
            Dim Row As DataRow = Table.NewRow()
            For Each Column As DataColumn In Table.Columns
                If Not Column.AllowDBNull Then
                    Row(Column) = If(Column.DataType Is GetType(String), "", If(Column.DataType Is GetType(Date), CObj(New Date(2000, 1, 1)), Activator.CreateInstance(Column.DataType)))
                End If
            Next
            For Each Pair As String In Text.Split(";"c)
                Dim Parts() As String = Pair.Split({"="c}, 2)
                Row(Parts(0)) = Convert.ChangeType(Parts(1), Table.Columns(Parts(0)).DataType, Globalization.CultureInfo.InvariantCulture)
            Next
            Table.Rows.Add(Row)
        Next
        Dim Writer As New IO.StringWriter
        Table.WriteXml(Writer)
        Server.WriteData(Service, Operation, Writer.ToString())
    End Sub

End Module


''' <summary>
''' Answers the modal windows (message boxes and dialogs) that a screen opens while a test clicks:
''' each new modal window gets the next answer in turn, from a timer that runs in the window's own
''' message loop. Text lists what each one said: a message box's caption and message, a dialog's
''' caption.
''' </summary>
Public Class ModalAnswers
    Implements IDisposable

    Public ReadOnly Text As New List(Of String)
    Private ReadOnly Answers As Queue(Of Action(Of Form))
    Private ReadOnly Seen As New HashSet(Of Form)
    Private WithEvents Tick As New Timer With {.Interval = 50}

    Public Sub New(ParamArray Answers() As Action(Of Form))
        Me.Answers = New Queue(Of Action(Of Form))(Answers)
        Tick.Start()
    End Sub

    ''' <summary>Presses the button of a message box that gives this result.</summary>
    Public Shared Function Press(ByVal Result As DialogResult) As Action(Of Form)
        Return Sub(Box) Box.DialogResult = Result
    End Function

    ''' <summary>Types Path as the file name of an open or save file dialog and presses its button.</summary>
    Public Shared Function PickFile(ByVal Path As String) As Action(Of Form)
        Return Sub(Dialog)
                   Dim Children As New List(Of Control)
                   Dim Add As Action(Of Control) = Sub(Parent)
                                                      For Each Child As Control In Parent.Controls
                                                          Children.Add(Child)
                                                          Add(Child)
                                                      Next
                                                  End Sub
                   Add(Dialog)
                   ' Mono's file name box is the one combo box that can be typed in.
                   Children.OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                   Children.OfType(Of Button)().First(Function(Pressed) {"Open", "Save"}.Contains(Pressed.Text.Replace("&", ""))).PerformClick()
               End Sub
    End Function

    Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
        For Each Window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Window.Modal AndAlso Window.Visible AndAlso Seen.Add(Window) Then
                Dim Message As FieldInfo = Window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Text.Add(Window.Text & If(Message Is Nothing, "", ": " & CStr(Message.GetValue(Window))))
                If Answers.Count > 0 Then
                    Answers.Dequeue()(Window)
                Else
                    Window.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Dispose()
    End Sub

End Class
