' Stand-in for the SMS service that the panel uses: accounts and messages kept in one XML file,
' PARSGREEN.xml, beside this DLL. Location 1 holds received messages, 2 sent ones.

Namespace PARSGREEN

    Friend Module Store
        Friend Const PartLength As Integer = 160

        Friend ReadOnly Property FilePath As String
            Get
                Return Path.Combine(Path.GetDirectoryName(GetType(Store).Assembly.Location), "PARSGREEN.xml")
            End Get
        End Property

        Friend Function NewData() As DataSet
            Dim data As New DataSet("PARSGREEN")
            Dim account = data.Tables.Add("Account")
            account.Columns.Add("Signature", GetType(String))
            account.Columns.Add("Number", GetType(String))
            account.Columns.Add("Credit", GetType(Double))
            account.Columns.Add("PartPrice", GetType(Double))
            Dim message = data.Tables.Add("Message")
            ' The panel reads the text from column 1, the date from 3, the sender from 4 and the
            ' receiver from 5, and hides the others.
            message.Columns.Add("MsgID", GetType(Integer))
            message.Columns.Add("Body", GetType(String))
            message.Columns.Add("Signature", GetType(String))
            message.Columns.Add("SendDate", GetType(String))
            message.Columns.Add("Sender", GetType(String))
            message.Columns.Add("Receiver", GetType(String))
            message.Columns.Add("Location", GetType(Integer))
            message.Columns.Add("IsRead", GetType(Boolean))
            message.Columns.Add("IsFlash", GetType(Boolean))
            message.Columns.Add("Udh", GetType(String))
            message.Columns.Add("Parts", GetType(Integer))
            message.Columns.Add("Cost", GetType(Double))
            message.Columns.Add("Status", GetType(Integer))
            message.Columns.Add("GroupID", GetType(Integer))
            Return data
        End Function

        Friend Function Load() As DataSet
            Dim data = NewData()
            If File.Exists(FilePath) Then data.ReadXml(FilePath)
            Return data
        End Function

        Friend Sub Save(data As DataSet)
            data.WriteXml(FilePath)
        End Sub

        Friend Function FindAccount(data As DataSet, signature As String) As DataRow
            Return data.Tables("Account").AsEnumerable().FirstOrDefault(Function(r) CStr(r("Signature")) = signature)
        End Function
    End Module

End Namespace
