' Starts the DALREBEX web service stand-in: DalrebexStub.exe PORT [DATA_FILE]. It serves
' http://127.0.0.1:PORT/PMFWS until it is stopped, and writes each message sent to standard output.
Imports System.IO

Module Program
    Sub Main(ByVal args As String())
        Dim dataFile As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stub-data.txt"))
        Dim host As ServiceModel.ServiceHost = StubService.Start(CInt(args(0)), dataFile, Console.Out)
        Console.WriteLine("DALREBEX stand-in at http://127.0.0.1:" & args(0) & "/PMFWS")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
