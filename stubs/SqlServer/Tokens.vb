' Stand-in for SQL Server: writes and reads the TDS tokens and values it needs.
Public Class TokenWriter
    Private ReadOnly w As New MemoryStream()

    Public Function ToArray() As Byte()
        Return w.ToArray()
    End Function

    Public Sub [Byte](b As Byte)
        w.WriteByte(b)
    End Sub

    Public Sub Bytes(b As Byte())
        w.Write(b, 0, b.Length)
    End Sub

    Public Sub Word(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v)))
    End Sub

    Public Sub BVarChar(s As String)
        [Byte](CByte(s.Length))
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        [Byte](&HE3)
        Word(3 + 2 * (newValue.Length + oldValue.Length))
        [Byte](type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Public Sub LoginAck()
        Const name As String = "Microsoft SQL Server"
        [Byte](&HAD)
        Word(1 + 4 + 1 + 2 * name.Length + 4)
        [Byte](1)
        Bytes({&H74, 0, 0, 4})
        BVarChar(name)
        Bytes({15, 0, 7, &HD0})
    End Sub

    ''' <summary>
    ''' The server name and procedure name are sent empty and the line number is always 1, whereas
    ''' SQL Server fills in its own name and the line that failed.
    ''' </summary>
    Public Sub [Error](number As Integer, severity As Byte, text As String)
        [Byte](&HAA)
        Word(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 1 + 4)
        Bytes(BitConverter.GetBytes(number))
        [Byte](1)
        [Byte](severity)
        Word(text.Length)
        Bytes(Encoding.Unicode.GetBytes(text))
        [Byte](0)
        [Byte](0)
        Bytes(BitConverter.GetBytes(1))
    End Sub

    Public Sub Done(status As Integer, count As Long)
        [Byte](&HFD)
        Word(status)
        ' The current-command field is always 0, whereas SQL Server reports the kind of statement
        ' the DONE closes, such as SELECT or INSERT.
        Word(0)
        Bytes(BitConverter.GetBytes(count))
    End Sub

    ' Columns go as bigint (INTN 8), nvarchar(max) or varbinary(max); the long ones as PLP values.
    Public Sub Rows(columns As String(), rows As List(Of Object()))
        [Byte](&H81)
        Word(columns.Length)
        For Each c In columns
            Bytes(BitConverter.GetBytes(0))
            Dim type = Table.TypeOf_(c)
            If type Is GetType(Long) Then
                Word(If(c = "id", &H11, &H1))
                Bytes({&H26, 8})
            ElseIf type Is GetType(Byte()) Then
                Word(1)
                [Byte](&HA5)
                Word(&HFFFF)
            Else
                Word(1)
                [Byte](&HE7)
                Word(&HFFFF)
                Bytes(Session.Collation)
            End If
            BVarChar(c)
        Next
        For Each row In rows
            [Byte](&HD1)
            For i = 0 To columns.Length - 1
                Dim type = Table.TypeOf_(columns(i))
                Dim value = row(i)
                If type Is GetType(Long) Then
                    If value Is Nothing Then
                        [Byte](0)
                    Else
                        [Byte](8)
                        Bytes(BitConverter.GetBytes(Convert.ToInt64(value)))
                    End If
                ElseIf value Is Nothing Then
                    Bytes(BitConverter.GetBytes(ULong.MaxValue))
                Else
                    Dim data = If(type Is GetType(Byte()), CType(value, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(value)))
                    Bytes(BitConverter.GetBytes(CULng(data.Length)))
                    If data.Length > 0 Then
                        Bytes(BitConverter.GetBytes(data.Length))
                        Bytes(data)
                    End If
                    Bytes(BitConverter.GetBytes(0))
                End If
            Next
        Next
    End Sub
End Class

Public Class TokenReader
    Private ReadOnly data As Byte()
    Private at As Integer

    Public Sub New(data As Byte())
        Me.data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return at >= data.Length
        End Get
    End Property

    Public Sub Skip(count As Integer)
        at += count
    End Sub

    Public Function [Byte]() As Byte
        at += 1
        Return data(at - 1)
    End Function

    Public Function Take(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, at, result, 0, count)
        at += count
        Return result
    End Function

    Public Function Word() As Integer
        at += 2
        Return BitConverter.ToUInt16(data, at - 2)
    End Function

    Public Function BVarChar() As String
        Return Encoding.Unicode.GetString(Take([Byte]() * 2))
    End Function

    ''' <summary>Reads a parameter's TYPE_INFO and value; Nothing stands for NULL.</summary>
    Public Function Value() As Object
        Dim type = [Byte]()
        Select Case type
            Case &H26, &H68, &H6D ' INTN, BITN, FLTN
                [Byte]()
                Dim length = [Byte]()
                If length = 0 Then Return Nothing
                Dim bytes = Take(length)
                Select Case type
                    Case &H68 : Return bytes(0) <> 0
                    Case &H6D : Return If(length = 8, BitConverter.ToDouble(bytes, 0), CDbl(BitConverter.ToSingle(bytes, 0)))
                    Case Else : Return If(length = 8, BitConverter.ToInt64(bytes, 0), If(length = 4, BitConverter.ToInt32(bytes, 0),
                                          If(length = 2, CLng(BitConverter.ToInt16(bytes, 0)), CLng(bytes(0)))))
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim max = Word()
                Dim isText = type <> &HA5 AndAlso type <> &HAD
                If isText Then Skip(5)
                Dim bytes As Byte()
                If max = &HFFFF Then
                    bytes = Plp()
                Else
                    Dim length = Word()
                    bytes = If(length = &HFFFF, Nothing, Take(length))
                End If
                If bytes Is Nothing OrElse Not isText Then Return bytes
                ' The five collation bytes skipped above are ignored, so VARCHAR and CHAR values
                ' are decoded with the machine's default code page and not with the collation the
                ' client sent, as SQL Server would.
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(bytes), Encoding.Default.GetString(bytes))
            Case &H22, &H23, &H63 ' IMAGE, TEXT, NTEXT
                Skip(4)
                If type <> &H22 Then Skip(5)
                Dim length = BitConverter.ToInt32(Take(4), 0)
                If length = -1 Then Return Nothing
                Dim bytes = Take(length)
                Return If(type = &H22, CObj(bytes), If(type = &H63, Encoding.Unicode.GetString(bytes), Encoding.Default.GetString(bytes)))
        End Select
        Throw New InvalidDataException("The stand-in does not read parameters of TDS type " & type & ".")
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Take(8), 0)
        If total = ULong.MaxValue Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk = BitConverter.ToInt32(Take(4), 0)
            If chunk = 0 Then Exit Do
            result.Write(Take(chunk), 0, chunk)
        Loop
        Return result.ToArray()
    End Function
End Class
