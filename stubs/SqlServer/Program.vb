' Stand-in for Microsoft SQL Server, which can't be had here. Usage:
'   dotnet run --project stubs/SqlServer -- [--port 14330] [--db file.sqlite] [data.sql ...]
' loads src/Database/WIC.sql, then each data file, and serves 127.0.0.1 until stopped.
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim port = 14330
        Dim database = ":memory:"
        Dim files As New List(Of String)
        For i = 0 To args.Length - 1
            Select Case args(i)
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--db" : i += 1 : database = args(i)
                Case Else : files.Add(args(i))
            End Select
        Next
        Dim server As New SqlServerStandIn(port, database)
        For Each file In files
            server.RunScript(file)
        Next
        server.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
