''' <summary>Starts stubs/SmsService on a free port with the accounts the tests use.</summary>
Public Class SmsServiceFixture
    Implements IDisposable

    Public ReadOnly BaseUrl As String
    Private ReadOnly service As Process

    Public Sub New()
        Dim port As Integer
        ' The tests read each space-separated entry as user, password, credit, own line and price
        ' per part. For example, clinic starts with 10000 credit, sends from 3000111 and pays 150.
        service = Start("SmsService.exe", "clinic:secret:10000:3000111:150 lab:pass:500:3000222:100 poor:pass:100:3000333:150 fresh:pass:1000:3000444:10" &
            " courier:pass:1000:3000555:10 sink:pass:0:3000666:10 nurse:pass:1000:3000777:10 guard:pass:500:3000888:10", port)
        BaseUrl = "http://127.0.0.1:" & port & "/"
    End Sub

    Public Function Pezeshk() As pezeshk.SendSoapClient
        ' Each call returns a new Send.asmx client over plain BasicHttpBinding.
        Return New pezeshk.SendSoapClient(New BasicHttpBinding(), New EndpointAddress(BaseUrl & "Send.asmx"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Kill()
    End Sub
End Class

Public Class SmsServiceTests
    Implements IClassFixture(Of SmsServiceFixture)

    Private ReadOnly service As SmsServiceFixture

    Public Sub New(service As SmsServiceFixture)
        Me.service = service
    End Sub

    <Fact>
    Public Sub SendChargesEveryRecipientAndPriceSendsNothing()
        Dim client = service.Pezeshk()
        Dim recId As ArrayOfLong = Nothing, status As Byte() = Nothing
        ' 200 letters make 2 parts for each of 2 recipients, so the send costs 2 × 2 × 150 = 600.
        ' One recipient is lab's line.
        Dim result = client.SendSms("clinic", "secret", New ArrayOfString From {"3000222", "09121234567"}, "3000111", New String("a"c, 200), False, "", recId, status)
        Assert.Equal(1, result)
        Assert.Equal(2, recId.Count)
        Assert.Equal({CByte(1), CByte(1)}, status)
        Assert.Equal(10000 - 2 * 2 * 150, client.GetCredit("clinic", "secret"))
        ' The test expects the 161-letter text to price at 3 × 2 × 150 = 900, and the next line
        ' shows that pricing takes no credit.
        Assert.Equal(3 * 2 * 150, client.GetSmsPrice("clinic", "secret", 2, 1, "3000111", New String("a"c, 161)))
        Assert.Equal(10000 - 2 * 2 * 150, client.GetCredit("clinic", "secret"))
    End Sub

    <Fact>
    Public Sub SendBeyondTheCreditOrFromAnotherLineRecordsNothing()
        Dim client = service.Pezeshk()
        Dim recId As ArrayOfLong = Nothing, status As Byte() = Nothing
        ' Two recipients at 150 exceed poor's 100 credit and give 4. Sending from a line that is
        ' not poor's own gives 2.
        Assert.Equal(4, client.SendSms("poor", "pass", New ArrayOfString From {"1", "2"}, "3000333", "hi", False, "", recId, status))
        Assert.Equal(2, client.SendSms("poor", "pass", New ArrayOfString From {"1"}, "3000111", "hi", False, "", recId, status))
        Assert.Equal(100, client.GetCredit("poor", "pass"))
        ' Neither refused send leaves the credit changed or a message recorded.
        Assert.Empty(client.getMessages("poor", "pass", 2, Nothing, 0, 10))
    End Sub

    <Fact>
    Public Sub DeliveryReportsDeliveredHandedOnOrUnknown()
        Dim client = service.Pezeshk()
        ' One recipient is sink's line inside the service, and the other is an outside number.
        Dim ids = client.SendSimpleSMS("courier", "pass", New ArrayOfString From {"3000666", "09120000000"}, "3000555", "hi", False)
        Assert.Equal(1, client.GetDelivery(CLng(ids(0))))
        Assert.Equal(2, client.GetDelivery2(ids(1)))
        ' Per the test name, 1 means delivered to an account, 2 means handed on, and 0 means an
        ' unknown id such as 99999.
        Assert.Equal({CByte(1), CByte(2), CByte(0)}, client.GetMultiDelivery(ids(0) & "," & ids(1) & ",99999"))
        ' A non-numeric id gives "0" instead of a fault.
        Assert.Equal({"1", "0"}, client.GetMultiDelivery2(ids(0) & ",x").ToArray())
    End Sub

    <Fact>
    Public Sub InboxCountsByReadFlagAndMessagesPageFilterAndMarkRead()
        Dim web As New WebReference.SendSoapClient(New BasicHttpBinding(), New EndpointAddress(service.BaseUrl & "Send.asmx"))
        ' SendSimpleSMS2 splits comma-separated numbers, so this reaches fresh's line twice; with
        ' nurse's message fresh has 3 unread.
        web.SendSimpleSMS2("lab", "pass", "3000444,3000444", "3000222", "from lab", False)
        web.SendSimpleSMS2("nurse", "pass", "3000444", "3000777", "from nurse", False)
        Assert.Equal(3, web.GetInboxCount("fresh", "pass", False))
        Dim page = web.getMessages("fresh", "pass", 1, "3000222", 1, 5)
        Assert.Equal({"from lab"}, page.Select(Function(m) m.Body).ToArray())
        Assert.False(page(0).IsRead)
        ' Fetching the page marks the returned message read, so unread drops from 3 to 2 and read
        ' becomes 1.
        Assert.Equal(2, web.GetInboxCount("fresh", "pass", False))
        Assert.Equal(1, web.GetInboxCount("fresh", "pass", True))
    End Sub

    <Fact>
    Public Sub ScheduleRecordsASendAndReturnsItsId()
        Dim client As New SendSoapClient(New BasicHttpBinding(), New EndpointAddress(service.BaseUrl & "SendV4.asmx"))
        Dim first = client.ScheduleSms("guard", "pass", "09121234567", "3000111", "reminder", False, New Date(2027, 1, 1, 8, 0, 0), PeriodType.Daily)
        Dim second = client.ScheduleSms("guard", "pass", "09121234567", "3000111", "reminder", False, New Date(2027, 2, 1, 8, 0, 0), PeriodType.Once)
        Assert.True(first > 0)
        ' Ids rise with each scheduled send.
        Assert.True(second > first)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndChangesNothing()
        Dim client As New SendSoapClient(New BasicHttpBinding(), New EndpointAddress(service.BaseUrl & "SendV4.asmx"))
        Dim recId As ArrayOfLong = Nothing, status As Byte() = Nothing
        ' A wrong password raises some FaultException, whatever its subtype, and the credit stays
        ' at 500.
        Assert.ThrowsAny(Of FaultException)(Sub() client.SendSms("guard", "wrong", New ArrayOfString From {"3000111"}, "3000888", "hi", False, "", recId, status))
        Assert.ThrowsAny(Of FaultException)(Sub() client.GetCredit("guard", "wrong"))
        Assert.Equal(500, client.GetCredit("guard", "pass"))
    End Sub
End Class
