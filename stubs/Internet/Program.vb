' Stand-in for the internet: a console program on 127.0.0.1 that answers every HTTP request with
' 200, so the panel's connection check (a request to www.bing.com through http_proxy) passes.
' Usage: Internet.exe [port]   (default 8118)

Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 8118)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Answer(client))
        Loop
    End Sub

    Private Sub Answer(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine = reader.ReadLine()
            Do
                Dim line = reader.ReadLine()
                If String.IsNullOrEmpty(line) Then Exit Do
            Loop
            Dim reply = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                                                "Content-Length: 2" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & "OK")
            stream.Write(reply, 0, reply.Length)
            Console.WriteLine("200 for " & requestLine)
        End Using
    End Sub
End Module
