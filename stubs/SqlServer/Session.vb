' Stand-in for SQL Server: one client connection speaking TDS 7.4 (pre-login, login, SQL batch,
' RPC of sp_executesql), answering from Table.
Public Class Session
    Private Const PacketSize As Integer = 4096
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly user, password As String

    Public Sub New(client As TcpClient, user As String, password As String)
        Me.client = client
        stream = client.GetStream()
        Me.user = user
        Me.password = password
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = Receive(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(PreLogin())
                    Case &H10
                        If Not Login(message) Then Exit Do
                    Case &H1 : Send(Batch(message))
                    Case &H3 : Send(Rpc(message))
                    Case &H6
                        Dim w As New TokenWriter()
                        w.Done(&H20, 0)
                        Send(w.ToArray())
                End Select
            Loop
        Catch ex As IOException
        Finally
            client.Close()
        End Try
    End Sub

    ' Packets: type, status (1 = last), length, spid, id, window, then the payload.

    Private Function Receive(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3)
            Dim body = ReadExactly(length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim read = 0
        While read < count
            Dim n = stream.Read(buffer, read, count - read)
            If n = 0 Then Return Nothing
            read += n
        End While
        Return buffer
    End Function

    Private Sub Send(payload As Byte())
        Dim offset = 0
        Dim id As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + size = payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            ' Bytes 4 and 5, the SPID, stay zero in every packet, whereas SQL Server puts the
            ' session's id there.
            packet(6) = id
            Array.Copy(payload, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    ' Pre-login: version 15.0, no encryption, no MARS.
    Private Shared Function PreLogin() As Byte()
        Dim options = {
            New Byte() {&HF, &H0, &H7, &HD0, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {0, 0, 0, 0},
            New Byte() {0}}
        Dim w As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Write({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)}, 0, 5)
            offset += options(i).Length
        Next
        w.WriteByte(&HFF)
        For Each o In options
            w.Write(o, 0, o.Length)
        Next
        Return w.ToArray()
    End Function

    ' LOGIN7: the user name and password are found through their offsets; the password is
    ' sent with each byte's nibbles swapped and XORed with A5.
    Private Function Login(message As Byte()) As Boolean
        Dim field = Function(at As Integer) Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, at), BitConverter.ToUInt16(message, at + 2) * 2)
        Dim raw = Encoding.Unicode.GetBytes(field(44))
        For i = 0 To raw.Length - 1
            Dim b = raw(i) Xor &HA5
            raw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim w As New TokenWriter()
        If field(40) <> user OrElse Encoding.Unicode.GetString(raw) <> password Then
            w.Error(18456, 14, "Login failed for user '" & field(40) & "'.")
            w.Done(&H2, 0)
            Send(w.ToArray())
            Return False
        End If
        ' The database change always names sarmayedb, whatever database the LOGIN7 message asked
        ' for, whereas SQL Server switches to the database that was requested.
        w.EnvChange(1, "sarmayedb", "master")
        ' The packet size is fixed at 4096 whatever size the client requested, whereas SQL Server
        ' normally grants the size the client asks for.
        w.EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        w.Byte(&HE3)
        w.Word(3 + Collation.Length)
        w.Byte(7)
        w.Byte(CByte(Collation.Length))
        w.Bytes(Collation)
        w.Byte(0)
        w.LoginAck()
        w.Done(0, 0)
        Send(w.ToArray())
        Return True
    End Function

    Private Function Batch(message As Byte()) As Byte()
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Run(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object))
    End Function

    ' RPC: only sp_executesql (procedure 10): @stmt, @params and then the named values.
    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New TokenReader(message)
        r.Skip(BitConverter.ToInt32(message, 0))
        Dim nameLength = r.Word()
        If nameLength <> &HFFFF OrElse r.Word() <> 10 Then
            Dim w As New TokenWriter()
            w.Error(2812, 16, "The stand-in runs only sp_executesql.")
            w.Done(&H2, 0)
            Return w.ToArray()
        End If
        r.Word()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While Not r.AtEnd
            Dim name = r.BVarChar()
            r.Byte()
            values.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
        End While
        Dim parameters = values.Skip(2).ToDictionary(Function(v) v.Key, Function(v) v.Value, StringComparer.OrdinalIgnoreCase)
        Return Run(CStr(values(0).Value), parameters)
    End Function

    Private Shared Function Run(sql As String, parameters As Dictionary(Of String, Object)) As Byte()
        Dim w As New TokenWriter()
        Dim columns As String() = Nothing
        Dim rows As List(Of Object()) = Nothing
        Try
            Dim count = Table.Execute(sql, parameters, columns, rows)
            If columns IsNot Nothing Then w.Rows(columns, rows)
            w.Done(&H10, count)
        Catch ex As InvalidDataException
            w.Error(207, 16, ex.Message)
            w.Done(&H2, 0)
        End Try
        Return w.ToArray()
    End Function
End Class
