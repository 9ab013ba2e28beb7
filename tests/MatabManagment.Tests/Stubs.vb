Friend Module Stubs
    ''' <summary>Starts a stand-in program from stubs/ on a free port of 127.0.0.1 and waits until it listens.</summary>
    Friend Function Start(exe As String, arguments As String, ByRef port As Integer) As Process
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim stub = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe) & """ " & port & " " & arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        stub.StandardOutput.ReadLine()
        Return stub
    End Function
End Module
