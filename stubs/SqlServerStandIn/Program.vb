' Stand-in for SQL Server: starts the TDS server from the command line.

Public Module Program
    ''' <summary>Usage: SqlServerStandIn.exe [port] [schema folder]. The port defaults to 14330, the folder to Database beside the program.</summary>
    Public Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 14330)
        Dim schemaFolder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database"))
        Dim server As New TdsServer(port, schemaFolder)
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & server.Port & " (schemas in " & schemaFolder & ")")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
