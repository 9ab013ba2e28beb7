' Stand-in for the SMS service that the panel uses: its three client classes, answering from the
' accounts and messages in PARSGREEN.xml.

Namespace PARSGREEN.API_SendSMS

    Public Class SendSMS
        Inherits Component

        ''' <summary>
        ''' Url and the credential properties are only stored; unlike the web-service client it
        ''' imitates, which sends each call to Url, this stub answers every call from PARSGREEN.xml.
        ''' </summary>
        Public Property Url As String
        Public Property Credentials As ICredentials
        Public Property UseDefaultCredentials As Boolean

        ''' <summary>
        ''' Sends text to every recipient: 1 when sent; 0 for an unknown signature, 2 for a
        ''' from-number that is not the account's, 3 for no recipient, 4 for too little credit.
        ''' </summary>
        Public Function SendGroupSMS(signature As String, from As String, [to] As String(), text As String, isFlash As Boolean,
                                     udh As String, ByRef id As Integer, ByRef messageIds As String()) As Integer
            Dim data = Store.Load()
            Dim account = Store.FindAccount(data, signature)
            If account Is Nothing Then Return 0
            If CStr(account("Number")) <> from Then Return 2
            Dim recipients = If([to], New String() {}).Select(Function(n) n.Trim()).Where(Function(n) n <> "").ToArray()
            If recipients.Length = 0 Then Return 3
            Dim parts = Math.Max(1, CInt(Math.Ceiling(If(text, "").Length / Store.PartLength)))
            Dim cost = parts * CDbl(account("PartPrice"))
            If CDbl(account("Credit")) < cost * recipients.Length Then Return 4

            Dim messages = data.Tables("Message")
            Dim nextId = If(messages.Rows.Count = 0, 1, messages.AsEnumerable().Max(Function(r) CInt(r("MsgID"))) + 1)
            id = nextId
            Dim ids As New List(Of String)
            Dim sentAt = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
            For Each number In recipients
                ids.Add(nextId.ToString())
                messages.Rows.Add(nextId, text, signature, sentAt, from, number, 2, False, isFlash, udh, parts, cost, 1, id)
                nextId += 1
                For Each receiver In data.Tables("Account").Select().Where(Function(r) CStr(r("Number")) = number)
                    messages.Rows.Add(nextId, text, receiver("Signature"), sentAt, from, number, 1, False, isFlash, udh, parts, 0.0, 1, id)
                    nextId += 1
                Next
            Next
            account("Credit") = CDbl(account("Credit")) - cost * recipients.Length
            messageIds = ids.ToArray()
            Store.Save(data)
            Return 1
        End Function
    End Class

End Namespace

Namespace PARSGREEN.API_MsgService

    Public Class MsgService
        ''' <summary>
        ''' The account's messages in a location (1 received, 2 sent, -1 all) whose read flag
        ''' equals isRead, in one table.
        ''' </summary>
        Public Function GetMessage(signature As String, location As Integer, isRead As Boolean) As DataSet
            Dim data = Store.Load()
            If Store.FindAccount(data, signature) Is Nothing Then Throw New ArgumentException("unknown signature")
            Dim result As New DataSet()
            Dim table = data.Tables("Message").Clone()
            For Each row As DataRow In data.Tables("Message").Rows
                If CStr(row("Signature")) = signature AndAlso CBool(row("IsRead")) = isRead AndAlso
                   (location = -1 OrElse CInt(row("Location")) = location) Then table.ImportRow(row)
            Next
            result.Tables.Add(table)
            Return result
        End Function
    End Class

End Namespace

Namespace PARSGREEN.API_ProfileService

    Public Class ProfileService
        Public Function GetCredit(signature As String) As Double
            Dim account = Store.FindAccount(Store.Load(), signature)
            If account Is Nothing Then Throw New ArgumentException("unknown signature")
            Return CDbl(account("Credit"))
        End Function
    End Class

End Namespace
