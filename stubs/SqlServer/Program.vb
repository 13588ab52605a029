' Host stand-in for SQL Server. It listens on loopback and speaks the part of TDS 7.4 that the
' program's SqlClient uses: pre-login without encryption, login, SQL batches and sp_executesql calls
' with typed parameters. Each statement is handed to SQLite, one file per database named in the
' login; a new database gets its tables from <schema folder>/<database>.sql.
'
' Usage: SqlServer <port> <data folder> <schema folder>

Module Program

    Sub Main(args As String())
        Dim port = Integer.Parse(args(0))
        Dim dataFolder = args(1)
        Dim schemaFolder = args(2)
        Directory.CreateDirectory(dataFolder)

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & dataFolder)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, dataFolder, schemaFolder)
            Dim worker As New Threading.Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

End Module
