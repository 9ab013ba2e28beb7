' Stand-in for the SOAP SMS web service: hosts pezeshk's SendSoap (whose messages on the wire are
' WebReference's too) at /Send.asmx and ServiceReference1's SendSoap at /SendV4.asmx on 127.0.0.1.
' Usage: SmsService.exe port user:password:credit:line:price [user:password:credit:line:price ...]
Module Program
    Sub Main(args As String())
        Dim port = Integer.Parse(args(0))
        Dim service As New SmsService(args.Skip(1).Select(AddressOf SmsService.Account.Parse))
        Dim host As New ServiceHost(service, New Uri("http://127.0.0.1:" & port & "/"))
        host.AddServiceEndpoint(GetType(pezeshk.SendSoap), New BasicHttpBinding(), "Send.asmx")
        host.AddServiceEndpoint(GetType(ServiceReference1.SendSoap), New BasicHttpBinding(), "SendV4.asmx")
        host.Open()
        Console.WriteLine("listening on http://127.0.0.1:" & port & "/Send.asmx and /SendV4.asmx")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
