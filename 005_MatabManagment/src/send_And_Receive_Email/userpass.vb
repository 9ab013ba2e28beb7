' Shared fields keep one program-wide copy of mail credentials, send and receive accounts, ports
' and SSL flag; ports start at zero until set.
Namespace send_And_Receive_Email
Friend Class userpass
    Public Shared username As String = ""
    Public Shared password As String = ""
    Public Shared account_send As String = ""
    Public Shared account_receive As String = ""
    Public Shared port_send As Integer
    Public Shared port_receive As Integer
    Public Shared EnableSsl As Boolean
End Class
End Namespace
