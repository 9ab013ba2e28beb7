''' <summary>Starts stubs/SqlServer on a free port and points sarmayedbConnectionString at it.</summary>
Public Class SqlServerFixture
    Implements IDisposable

    ''' <summary>
    ''' Pooling is off, so every adapter call logs in afresh with whatever string the settings hold
    ''' at that moment.
    ''' </summary>
    Public ReadOnly ConnectionString As String
    Private ReadOnly server As Process

    Public Sub New()
        Dim port As Integer
        ' Start's code is not shown; port is read after it returns and goes into the connection
        ' string below.
        server = Start("SqlServer.exe", "akasi akasi2014", port)
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=sarmayedb;User ID=akasi;Password=akasi2014;Pooling=false"
        ' Adapters created after this read the setting. WrongLoginFails changes it and then puts
        ' it back.
        Akasi_2014.My.MySettings.Default("sarmayedbConnectionString") = ConnectionString
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill ends the server process at once, without any shutdown step.
        server.Kill()
    End Sub
End Class

''' <summary>
''' xUnit builds one SqlServerFixture for all tests of this class, so rows inserted by one test stay
''' visible to the others.
''' </summary>
Public Class AkasiTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly server As SqlServerFixture

    Public Sub New(server As SqlServerFixture)
        Me.server = server
    End Sub

    ''' <summary>
    ''' Single throws unless exactly one row has this a1, so each test uses its own key. Isa1Null is
    ''' checked first because reading a null typed column throws StrongTypingException.
    ''' </summary>
    Private Shared Function Find(table As sarmayedbDataSet.moshinfoDataTable, a1 As String) As sarmayedbDataSet.moshinfoRow
        Return table.Single(Function(r) Not r.Isa1Null() AndAlso r.a1 = a1)
    End Function

    <Fact>
    Public Sub InsertedRowsReadBackWithNullsAndBytes()
        Dim adapter As New moshinfoTableAdapter()
        ' Insert returns the affected row count. Nothing stores a null in a2, and 9876543210 is
        ' above the Int32 range, so a25 must hold a Long.
        Assert.Equal(1, adapter.Insert("insert-1", Nothing, "a3", "a4", "a5", "a6", "a7", "a8", "a9", "a10", "a11", "a12", "a13", "a14", "a15",
            "a16", "a17", "a18", "a19", "a20", "a21", "a22", "a23", "آخر", 9876543210, New Byte() {0, 1, 255}, "1393"))
        Dim row = Find(adapter.GetData(), "insert-1")
        Assert.True(row.Isa2Null())
        Assert.Equal("آخر", row.a24)
        Assert.Equal(9876543210, row.a25)
        Assert.Equal(New Byte() {0, 1, 255}, row.a26)
        Assert.Equal("1393", row.year)
        Assert.True(row.id1 > 0)
        Dim data As New sarmayedbDataSet()
        ' Fill into a dataset's table must yield the same generated id1 as GetData.
        adapter.Fill(data.moshinfo)
        Assert.Equal(row.id1, Find(data.moshinfo, "insert-1").id1)
    End Sub

    <Fact>
    Public Sub UpdateInsertsTheAddedRows()
        Dim adapter As New moshinfoTableAdapter()
        Dim table As New sarmayedbDataSet.moshinfoDataTable()
        ' Range(2, 23) gives "v2" to "v24", the values for a2 to a24. For example, values(0) is
        ' "v2" and values(22) is "v24".
        Dim values = Enumerable.Range(2, 23).Select(Function(i) "v" & i).ToArray()
        table.AddmoshinfoRow("update-1", values(0), values(1), values(2), values(3), values(4), values(5), values(6), values(7), values(8), values(9), values(10),
            values(11), values(12), values(13), values(14), values(15), values(16), values(17), values(18), values(19), values(20), values(21), values(22), "1400", 7, Nothing)
        table.AddmoshinfoRow("update-2", values(0), values(1), values(2), values(3), values(4), values(5), values(6), values(7), values(8), values(9), values(10),
            values(11), values(12), values(13), values(14), values(15), values(16), values(17), values(18), values(19), values(20), values(21), values(22), "1401", 8, {9})
        ' Update inserts each Added row and returns 2. Afterwards the rows are accepted, which
        ' makes them Unchanged.
        Assert.Equal(2, adapter.Update(table))
        Assert.All(table, Sub(r) Assert.Equal(DataRowState.Unchanged, r.RowState))
        Dim stored = adapter.GetData()
        Assert.Equal(8, Find(stored, "update-2").a25)
        Assert.True(Find(stored, "update-1").Isa26Null())
    End Sub

    <Fact>
    Public Sub WrongLoginFails()
        ' Only the password part of the string contains "akasi2014", so the user name stays valid.
        Akasi_2014.My.MySettings.Default("sarmayedbConnectionString") = server.ConnectionString.Replace("akasi2014", "wrong")
        Try
            Dim ex = Assert.Throws(Of SqlException)(Sub() Call New moshinfoTableAdapter().GetData())
            ' 18456 is SQL Server's error number for a failed login.
            Assert.Equal(18456, ex.Number)
        Finally
            Akasi_2014.My.MySettings.Default("sarmayedbConnectionString") = server.ConnectionString
        End Try
    End Sub

    <Fact>
    Public Sub TypedRowsOfDataSet1HoldChangeAndReportNulls()
        ' This typed dataset is filled in memory only and never touches the server.
        Dim data As New sarmayedbDataSet1()
        Dim row = data.sarmayegoz.NewsarmayegozRow()
        row.a1 = 100
        row.a2 = "first"
        data.sarmayegoz.AddsarmayegozRow(row)
        Assert.True(row.Isa3Null())
        Assert.Throws(Of StrongTypingException)(Function() row.a3)
        row.a3 = "third"
        row.Seta2Null()
        Assert.False(row.Isa3Null())
        Assert.True(row.Isa2Null())
        Dim second = data.sarmayegoz.AddsarmayegozRow(200, "b", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 5, Nothing, "1395", Nothing)
        ' New rows get ids -1 and then -2, counting down from -1.
        Assert.Equal({-1L, -2L}, data.sarmayegoz.Select(Function(r) r.id).ToArray())
        Assert.Equal(5, second.a25)
        Assert.True(second.Isa26Null())
        ' A filter expression on a1 returns the very row object that AddsarmayegozRow gave back.
        Assert.Same(second, data.sarmayegoz.Select("a1 = 200")(0))
    End Sub
End Class
