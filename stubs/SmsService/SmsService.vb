' Stand-in for the SOAP SMS web service: keeps the accounts given on the command line and the
' messages sent to it while it runs, and computes every answer from them.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class SmsService
    Implements pezeshk.SendSoap, ServiceReference1.SendSoap

    Public Const PartLength As Integer = 160
    ' SendSms results and statuses.
    Public Const Sent As Integer = 1, FromNotALine As Integer = 2, NoRecipient As Integer = 3, TooLittleCredit As Integer = 4
    ' Delivery states.
    Public Const Unknown As Byte = 0, Delivered As Byte = 1, HandedOn As Byte = 2

    Public Class Account
        Public User, Password, Line As String
        Public Credit, Price As Double

        Public Shared Function Parse(text As String) As Account
            Dim f = text.Split(":"c)
            Return New Account With {.User = f(0), .Password = f(1), .Credit = Double.Parse(f(2), Globalization.CultureInfo.InvariantCulture),
                                     .Line = f(3), .Price = Double.Parse(f(4), Globalization.CultureInfo.InvariantCulture)}
        End Function
    End Class

    Private Class Message
        Public Id As Long
        Public Owner As Account
        Public Location As Integer ' 1 inbox, 2 sent
        Public Sender, Receiver, Text, Udh As String
        Public Parts As Integer
        Public IsFlash, IsRead As Boolean
        Public SentAt As Date
        Public State As Byte
        Public Period As ServiceReference1.PeriodType
    End Class

    Private ReadOnly accounts As List(Of Account)
    Private ReadOnly messages As New List(Of Message)
    Private ReadOnly scheduled As New List(Of Message)
    Private lastId As Long

    Public Sub New(accounts As IEnumerable(Of Account))
        Me.accounts = accounts.ToList()
    End Sub

    Private Function Login(user As String, password As String) As Account
        Dim found = accounts.FirstOrDefault(Function(a) a.User = user AndAlso a.Password = password)
        If found Is Nothing Then Throw New FaultException("wrong user name or password")
        Return found
    End Function

    Private Shared Function PartsOf(text As String) As Integer
        Return Math.Max(1, CInt(Math.Ceiling(If(text, "").Length / PartLength)))
    End Function

    ''' <summary>Records one message per recipient and charges for it; ids and statuses come back.</summary>
    Private Function Send(user As String, password As String, recipients As IEnumerable(Of String), from As String, text As String,
                          isFlash As Boolean, udh As String, ByRef ids As List(Of Long)) As Integer
        Dim sender = Login(user, password)
        ids = New List(Of Long)
        Dim numbers = If(recipients, {}).Select(Function(n) n.Trim()).Where(Function(n) n <> "").ToList()
        If from <> sender.Line Then Return FromNotALine
        If numbers.Count = 0 Then Return NoRecipient
        Dim cost = numbers.Count * PartsOf(text) * sender.Price
        If cost > sender.Credit Then Return TooLittleCredit
        sender.Credit -= cost
        For Each number In numbers
            lastId += 1
            Dim line = accounts.FirstOrDefault(Function(a) a.Line = number)
            Dim message As New Message With {.Id = lastId, .Owner = sender, .Location = 2, .Sender = from, .Receiver = number, .Text = text,
                .Udh = udh, .Parts = PartsOf(text), .IsFlash = isFlash, .SentAt = Date.Now, .State = If(line Is Nothing, HandedOn, Delivered)}
            messages.Add(message)
            If line IsNot Nothing Then
                messages.Add(New Message With {.Id = lastId, .Owner = line, .Location = 1, .Sender = from, .Receiver = number, .Text = text,
                    .Udh = udh, .Parts = message.Parts, .IsFlash = isFlash, .SentAt = message.SentAt, .State = Delivered})
            End If
            ids.Add(lastId)
        Next
        Return Sent
    End Function

    Private Function SendOrFault(user As String, password As String, recipients As IEnumerable(Of String), from As String, text As String,
                                 isFlash As Boolean) As List(Of Long)
        Dim ids As List(Of Long) = Nothing
        Dim result = Send(user, password, recipients, from, text, isFlash, Nothing, ids)
        If result <> Sent Then Throw New FaultException("not sent: " & result)
        Return ids
    End Function

    Private Function StateOf(id As String) As Byte
        Dim n As Long
        If Not Long.TryParse(id, n) Then Return Unknown
        Dim found = messages.FirstOrDefault(Function(m) m.Id = n AndAlso m.Location = 2)
        Return If(found Is Nothing, Unknown, found.State)
    End Function

    Private Function StatesOf(ids As String) As IEnumerable(Of Byte)
        Return If(ids, "").Split(","c).Where(Function(i) i.Trim() <> "").Select(Function(i) StateOf(i.Trim()))
    End Function

    Private Function CountInbox(user As String, password As String, isRead As Boolean) As Integer
        Dim owner = Login(user, password)
        Return messages.Where(Function(m) m.Owner Is owner AndAlso m.Location = 1 AndAlso m.IsRead = isRead).Count()
    End Function

    ''' <summary>A page of a location (1 inbox, 2 sent), filtered by sender when given; inbox messages returned are read.</summary>
    Private Function Page(user As String, password As String, location As Integer, from As String, index As Integer, count As Integer) As ServiceReference1.MessagesBL()
        Dim owner = Login(user, password)
        Dim found = messages.Where(Function(m) m.Owner Is owner AndAlso m.Location = location AndAlso
                                       (String.IsNullOrEmpty(from) OrElse m.Sender = from)).Skip(index).Take(count).ToList()
        Dim result = found.Select(Function(m) New ServiceReference1.MessagesBL With {.MsgID = m.Id, .Body = m.Text, .Sender = m.Sender,
            .Receiver = m.Receiver, .SendDate = m.SentAt, .Parts = m.Parts, .IsFlash = m.IsFlash, .IsRead = m.IsRead, .Udh = m.Udh,
            .FirstLocation = m.Location, .CurrentLocation = m.Location, .Tariff = owner.Price, .RecCount = 1}).ToArray()
        For Each m In found
            m.IsRead = True
        Next
        Return result
    End Function

    ''' <summary>
    ''' Scheduled messages only go into a list that nothing here sends, charges or returns, unlike
    ''' the service, which sends them at the set time.
    ''' </summary>
    Private Function Schedule(user As String, password As String, [to] As String, from As String, text As String, isFlash As Boolean,
                              at As Date, period As ServiceReference1.PeriodType) As Integer
        Dim owner = Login(user, password)
        lastId += 1
        scheduled.Add(New Message With {.Id = lastId, .Owner = owner, .Sender = from, .Receiver = [to], .Text = text, .IsFlash = isFlash,
            .Parts = PartsOf(text), .SentAt = at, .Period = period})
        Return CInt(lastId)
    End Function

    Private Shared Function Longs(ids As List(Of Long)) As ArrayOfLong
        Dim list As New ArrayOfLong
        list.AddRange(ids)
        Return list
    End Function

    ' pezeshk's SendSoap (also WebReference's on the wire)

    Public Function SendSimpleSMS(request As pezeshk.SendSimpleSMSRequest) As pezeshk.SendSimpleSMSResponse Implements pezeshk.SendSoap.SendSimpleSMS
        Dim b = request.Body
        Dim result As New ArrayOfString
        result.AddRange(SendOrFault(b.username, b.password, b.to, b.from, b.text, b.isflash).Select(Function(i) i.ToString()))
        Return New pezeshk.SendSimpleSMSResponse(New pezeshk.SendSimpleSMSResponseBody(result))
    End Function

    Public Function SendSimpleSMS2(request As pezeshk.SendSimpleSMS2Request) As pezeshk.SendSimpleSMS2Response Implements pezeshk.SendSoap.SendSimpleSMS2
        Dim b = request.Body
        Dim ids = SendOrFault(b.username, b.password, If(b.to, "").Split(","c), b.from, b.text, b.isflash)
        Return New pezeshk.SendSimpleSMS2Response(New pezeshk.SendSimpleSMS2ResponseBody(String.Join(",", ids)))
    End Function

    Public Function SendSms(request As pezeshk.SendSmsRequest) As pezeshk.SendSmsResponse Implements pezeshk.SendSoap.SendSms
        Dim b = request.Body
        Dim ids As List(Of Long) = Nothing
        Dim result = Send(b.username, b.password, b.to, b.from, b.text, b.isflash, b.udh, ids)
        Return New pezeshk.SendSmsResponse(New pezeshk.SendSmsResponseBody(result, Longs(ids), ids.Select(Function(i) CByte(Sent)).ToArray()))
    End Function

    Public Function GetSmsPrice(request As pezeshk.GetSmsPriceRequest) As pezeshk.GetSmsPriceResponse Implements pezeshk.SendSoap.GetSmsPrice
        Dim b = request.Body
        Dim owner = Login(b.username, b.password)
        Return New pezeshk.GetSmsPriceResponse(New pezeshk.GetSmsPriceResponseBody((b.irancellCount + b.mtnCount) * PartsOf(b.text) * owner.Price))
    End Function

    Public Function GetCredit(request As pezeshk.GetCreditRequest) As pezeshk.GetCreditResponse Implements pezeshk.SendSoap.GetCredit
        Return New pezeshk.GetCreditResponse(New GetCreditResponseBody(Login(request.Body.username, request.Body.password).Credit))
    End Function

    Public Function GetDelivery(recId As Long) As Integer Implements pezeshk.SendSoap.GetDelivery, ServiceReference1.SendSoap.GetDelivery
        Return StateOf(recId.ToString())
    End Function

    Public Function GetDelivery2(request As pezeshk.GetDelivery2Request) As pezeshk.GetDelivery2Response Implements pezeshk.SendSoap.GetDelivery2
        Return New pezeshk.GetDelivery2Response(New pezeshk.GetDelivery2ResponseBody(StateOf(request.Body.recId)))
    End Function

    Public Function GetMultiDelivery(request As pezeshk.GetMultiDeliveryRequest) As pezeshk.GetMultiDeliveryResponse Implements pezeshk.SendSoap.GetMultiDelivery
        Return New pezeshk.GetMultiDeliveryResponse(New pezeshk.GetMultiDeliveryResponseBody(StatesOf(request.Body.recId).ToArray()))
    End Function

    Public Function GetMultiDelivery2(request As pezeshk.GetMultiDelivery2Request) As pezeshk.GetMultiDelivery2Response Implements pezeshk.SendSoap.GetMultiDelivery2
        Dim result As New ArrayOfString
        result.AddRange(StatesOf(request.Body.recId).Select(Function(s) s.ToString()))
        Return New pezeshk.GetMultiDelivery2Response(New pezeshk.GetMultiDelivery2ResponseBody(result))
    End Function

    Public Function GetInboxCount(request As pezeshk.GetInboxCountRequest) As pezeshk.GetInboxCountResponse Implements pezeshk.SendSoap.GetInboxCount
        Dim b = request.Body
        Return New pezeshk.GetInboxCountResponse(New GetInboxCountResponseBody(CountInbox(b.username, b.password, b.isRead)))
    End Function

    Public Function getMessages(request As pezeshk.getMessagesRequest) As pezeshk.getMessagesResponse Implements pezeshk.SendSoap.getMessages
        Dim b = request.Body
        Return New pezeshk.getMessagesResponse(New pezeshk.getMessagesResponseBody(Page(b.username, b.password, b.location, b.from, b.index, b.count)))
    End Function

    ' ServiceReference1's SendSoap

    Public Function SendSmsV4(request As ServiceReference1.SendSmsRequest) As ServiceReference1.SendSmsResponse Implements ServiceReference1.SendSoap.SendSms
        Dim b = request.Body
        Dim ids As List(Of Long) = Nothing
        Dim result = Send(b.username, b.password, b.to, b.from, b.text, b.isflash, b.udh, ids)
        Return New ServiceReference1.SendSmsResponse(New ServiceReference1.SendSmsResponseBody(result, Longs(ids), ids.Select(Function(i) CByte(Sent)).ToArray()))
    End Function

    Public Function GetCreditV4(request As ServiceReference1.GetCreditRequest) As ServiceReference1.GetCreditResponse Implements ServiceReference1.SendSoap.GetCredit
        Return New ServiceReference1.GetCreditResponse(New GetCreditResponseBody(Login(request.Body.username, request.Body.password).Credit))
    End Function

    Public Function GetInboxCountV4(request As ServiceReference1.GetInboxCountRequest) As ServiceReference1.GetInboxCountResponse Implements ServiceReference1.SendSoap.GetInboxCount
        Dim b = request.Body
        Return New ServiceReference1.GetInboxCountResponse(New GetInboxCountResponseBody(CountInbox(b.username, b.password, b.isRead)))
    End Function

    Public Function getMessagesV4(request As ServiceReference1.getMessagesRequest) As ServiceReference1.getMessagesResponse Implements ServiceReference1.SendSoap.getMessages
        Dim b = request.Body
        Return New ServiceReference1.getMessagesResponse(New ServiceReference1.getMessagesResponseBody(Page(b.username, b.password, b.location, b.from, b.index, b.count)))
    End Function

    Public Function ScheduleSms(request As ServiceReference1.ScheduleSmsRequest) As ServiceReference1.ScheduleSmsResponse Implements ServiceReference1.SendSoap.ScheduleSms
        Dim b = request.Body
        Return New ServiceReference1.ScheduleSmsResponse(New ServiceReference1.ScheduleSmsResponseBody(
            Schedule(b.username, b.password, b.to, b.from, b.text, b.isflash, b.scheduleDateTime, b.period)))
    End Function
End Class
