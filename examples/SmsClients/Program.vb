' Example: the three SendSoap clients against stubs/SmsService started with
'   SmsService.exe 8090 clinic:secret:10000:3000111:150 lab:pass:500:3000222:100
' Each client is made with a binding and an address and calls every operation once.
Module Program
    Sub Main(args As String())
        Dim baseUrl = If(args.Length > 0, args(0), "http://127.0.0.1:8090/")
        Dim binding As New BasicHttpBinding()

        Dim p As New pezeshk.SendSoapClient(binding, New EndpointAddress(baseUrl & "Send.asmx"))
        Dim to2 As New ArrayOfString From {"3000222", "09121234567"}
        Dim recId As ArrayOfLong = Nothing, status As Byte() = Nothing
        ' VB evaluates arguments left to right, so SendSms fills recId and status before
        ' String.Join reads them. On a freshly started service this charges 2 numbers × 1 part ×
        ' 150 = 300, returns ids 1,2 and statuses 1,1, and, since 3000222 is lab's line, also puts
        ' a copy in lab's inbox.
        Console.WriteLine("pezeshk.SendSms to 3000222,09121234567: result {0}, ids {1}, statuses {2}",
                          p.SendSms("clinic", "secret", to2, "3000111", "salam", False, "", recId, status), String.Join(",", recId), String.Join(",", status))
        Console.WriteLine("pezeshk.GetCredit: {0}", p.GetCredit("clinic", "secret"))
        ' This only prices and charges nothing: 200 letters are ceil(200/160) = 2 parts, so (2 +
        ' 1) × 2 × 150 = 900.
        Console.WriteLine("pezeshk.GetSmsPrice for 2 + 1 recipients of 200 letters: {0}", p.GetSmsPrice("clinic", "secret", 2, 1, "3000111", New String("a"c, 200)))
        Console.WriteLine("pezeshk.SendSimpleSMS to 3000222: ids {0}", String.Join(",", p.SendSimpleSMS("clinic", "secret", New ArrayOfString From {"3000222"}, "3000111", "second", False)))
        Console.WriteLine("pezeshk.SendSimpleSMS2 to 09120000000: ids {0}", p.SendSimpleSMS2("clinic", "secret", "09120000000", "3000111", "third", False))
        ' Id 1 reached lab's line, so it reads Delivered (1); id 2 went to a number outside the
        ' accounts and reads HandedOn (2); 999 matches nothing and gives 0.
        Console.WriteLine("pezeshk.GetDelivery({0}): {1}", recId(0), p.GetDelivery(recId(0)))
        Console.WriteLine("pezeshk.GetDelivery2(""{0}""): {1}", recId(1), p.GetDelivery2(recId(1).ToString()))
        Console.WriteLine("pezeshk.GetMultiDelivery(""{0},{1},999""): {2}", recId(0), recId(1), String.Join(",", p.GetMultiDelivery(recId(0) & "," & recId(1) & ",999")))
        Console.WriteLine("pezeshk.GetMultiDelivery2(""{0},999""): {1}", recId(0), String.Join(",", p.GetMultiDelivery2(recId(0) & ",999")))
        Console.WriteLine("pezeshk.GetInboxCount for lab, unread: {0}", p.GetInboxCount("lab", "pass", False))
        For Each m In p.getMessages("lab", "pass", 1, "3000111", 0, 10)
            Console.WriteLine("pezeshk.getMessages lab inbox: #{0} from {1} to {2}: {3}", m.MsgID, m.Sender, m.Receiver, m.Body)
        Next
        ' getMessages marked the lab inbox messages it returned as read, so the unread count above
        ' (2) becomes the read count here.
        Console.WriteLine("pezeshk.GetInboxCount for lab, read: {0}", p.GetInboxCount("lab", "pass", True))

        Dim w As New WebReference.SendSoapClient(binding, New EndpointAddress(baseUrl & "Send.asmx"))
        Console.WriteLine("WebReference.SendSimpleSMS2 from lab to 3000111: ids {0}", w.SendSimpleSMS2("lab", "pass", "3000111", "3000222", "reply", False))
        Console.WriteLine("WebReference.GetCredit for lab: {0}", w.GetCredit("lab", "pass"))
        ' Nothing as from means no sender filter; index 0 and count 2 take clinic's first two sent
        ' messages, ids 1 and 2.
        For Each m In w.getMessages("clinic", "secret", 2, Nothing, 0, 2)
            Console.WriteLine("WebReference.getMessages clinic sent, first page of 2: #{0} to {1}: {2}", m.MsgID, m.Receiver, m.Body)
        Next

        Dim s As New SendSoapClient(binding, New EndpointAddress(baseUrl & "SendV4.asmx"))
        ' The scheduled message takes the next id, 6, but is neither charged nor listed among sent
        ' or inbox messages.
        Console.WriteLine("ServiceReference1.ScheduleSms for 2027-01-01 08:00, daily: id {0}",
                          s.ScheduleSms("clinic", "secret", "09121234567", "3000111", "reminder", False, New Date(2027, 1, 1, 8, 0, 0), PeriodType.Daily))
        ' recId is passed ByRef again and now holds only lab's new id.
        Console.WriteLine("ServiceReference1.SendSms to 3000111 from lab: result {0}, ids {1}",
                          s.SendSms("lab", "pass", New ArrayOfString From {"3000111"}, "3000222", "thanks", False, "", recId, status), String.Join(",", recId))
        Console.WriteLine("ServiceReference1.GetDelivery({0}): {1}", recId(0), s.GetDelivery(recId(0)))
        Console.WriteLine("ServiceReference1.GetInboxCount for clinic, unread: {0}", s.GetInboxCount("clinic", "secret", False))
        For Each m In s.getMessages("clinic", "secret", 1, "3000222", 0, 10)
            Console.WriteLine("ServiceReference1.getMessages clinic inbox from 3000222: #{0}: {1}", m.MsgID, m.Body)
        Next
        Console.WriteLine("ServiceReference1.GetCredit: {0}", s.GetCredit("clinic", "secret"))
        Try
            ' Login finds no matching account and throws a FaultException whose message is "wrong
            ' user name or password".
            s.GetCredit("clinic", "wrong")
        Catch ex As FaultException
            Console.WriteLine("ServiceReference1.GetCredit with a wrong password: refused ({0})", ex.Message)
        End Try
    End Sub
End Module
