' Stand-in for SQL Server: listens on 127.0.0.1 and speaks TDS 7.4 as plainly as lets
' moshinfoTableAdapter run: pre-login without encryption, a SQL login, SQL batches and
' sp_executesql calls against dbo.sarmayegoz, held in memory.
' Usage: SqlServer.exe port user password
Module Program
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Session(client, args(1), args(2))
            Dim worker As New Threading.Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub
End Module
