' Stands in for the back-end WCF server, which is not part of this code: the console program that
' hosts, on this machine, every service that the program's clients call (see StandInHost).
'
'   mono StandInServer.exe --port 8099 --data stubs/Server/data --journal journal.log
Module Program

    Sub Main(ByVal args As String())
        Dim Port As Integer = 8099
        Dim DataFolder As String = "data"
        Dim JournalFile As String = "journal.log"
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : Port = CInt(args(i + 1))
                Case "--data" : DataFolder = args(i + 1)
                Case "--journal" : JournalFile = args(i + 1)
                Case Else
                    Console.Error.WriteLine("usage: StandInServer.exe [--port N] [--data FOLDER] [--journal FILE]")
                    Environment.Exit(2)
            End Select
        Next

        ' Mono's pool adds threads slowly, and every listener and every request waits on one: without
        ' enough at hand a request of a screen that makes many calls waits for minutes.
        Threading.ThreadPool.SetMinThreads(256, 256)
        Dim Server As New StandInHost(Port, DataFolder, JournalFile)
        Server.Start()
        Console.WriteLine("Stand-in server listening on " & Server.RootAddress)
        For Each Address As String In Server.Addresses
            Console.WriteLine("  " & Address)
        Next
        Console.WriteLine("Data from " & IO.Path.GetFullPath(DataFolder) & ", requests written to " & IO.Path.GetFullPath(JournalFile) & "; stop with Ctrl+C.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
