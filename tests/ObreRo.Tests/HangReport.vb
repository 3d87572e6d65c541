Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' When one test's server has stood 4 minutes (dotnet test stops a test host after 5 without an
''' end, see .ci/run), writes to standard error, which dotnet test prints when it stops the host:
''' the windows open, and the stacks of the finalizer and of the threads that run the program's,
''' the stand-in server's or the tests' code. Mono writes its thread dump (on SIGQUIT) to standard
''' output, which dotnet test does not print, so standard output goes to a file while it is written.
''' </summary>
Friend Module HangReport

    Private Started As Date
    Private Watcher As Thread

    <DllImport("libc")>
    Private Function dup(ByVal Fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function dup2(ByVal Fd As Integer, ByVal NewFd As Integer) As Integer
    End Function

    ''' <summary>A test begins: its 4 minutes are counted from now.</summary>
    Public Sub TestStarted()
        Started = Date.Now
        If Watcher IsNot Nothing Then Return
        Watcher = New Thread(AddressOf Watch) With {.IsBackground = True}
        Watcher.Start()
    End Sub

    Private Sub Watch()
        Do While Date.Now - Started < TimeSpan.FromMinutes(4)
            Thread.Sleep(5000)
        Loop
        Dim DumpFile As String = Path.GetTempFileName()
        Using Dump As New FileStream(DumpFile, FileMode.Create)
            Console.Out.Flush()
            Dim Out As Integer = dup(1)
            dup2(CInt(Dump.SafeFileHandle.DangerousGetHandle()), 1)
            Process.Start("kill", "-QUIT " & Process.GetCurrentProcess().Id).WaitForExit()
            Thread.Sleep(5000)
            dup2(Out, 1)
        End Using
        Try
            Console.Error.WriteLine("Hang report. Windows open: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(Window) Window.GetType().Name & " '" & Window.Text & "'")))
        Catch Failed As Exception
            Console.Error.WriteLine("Hang report. Windows open: " & Failed.Message)
        End Try
        For Each Stack As String In Regex.Replace(File.ReadAllText(DumpFile), " \[0x[0-9a-f]+\] in <[0-9a-f]+>:0", "").Split({vbLf & """"}, StringSplitOptions.None)
            If (Stack.Contains("ObreRo") AndAlso Not Stack.Contains("HangReport")) OrElse Stack.Contains("StandInServer") OrElse
                Stack.StartsWith("Finalizer") Then
                Console.Error.WriteLine("""" & String.Join(vbLf, Stack.Split(vbLf).Take(40)))
            End If
        Next
        Console.Error.Flush()
    End Sub

End Module
