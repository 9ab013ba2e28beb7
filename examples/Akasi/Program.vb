' Example: moshinfoTableAdapter against stubs/SqlServer started with
'   SqlServer.exe 14330 akasi akasi2014
' It inserts two rows, reads them back with GetData and Fill, then works on typed rows of
' sarmayedbDataSet1 in memory.
Module Program
    Sub Main()
        Dim adapter As New sarmayedbDataSetTableAdapters.moshinfoTableAdapter()
        ' Index 0 holds "v1", so fields(1), set to Nothing next, is the value passed for a2.
        Dim fields = Enumerable.Range(1, 24).Select(Function(i) "v" & i).ToArray()
        fields(1) = Nothing
        ' After the 24 texts come a25 1393, a26 Nothing and year "1393", so Print shows this row's
        ' a2 and a26 as null.
        Console.WriteLine("Insert with a2 null: {0} row", adapter.Insert(fields(0), fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7),
            fields(8), fields(9), fields(10), fields(11), fields(12), fields(13), fields(14), fields(15), fields(16), fields(17), fields(18), fields(19),
            fields(20), fields(21), fields(22), fields(23), 1393, Nothing, "1393"))
        ' Print shows these four bytes as 01-02-03-FF through BitConverter.ToString.
        Console.WriteLine("Insert with bytes in a26: {0} row", adapter.Insert("علی", "رضایی", "a3", "a4", "a5", "a6", "a7", "a8", "a9", "a10", "a11",
            "a12", "a13", "a14", "a15", "a16", "a17", "a18", "a19", "a20", "a21", "a22", "a23", "a24", 9876543210, New Byte() {1, 2, 3, 255}, "1394"))

        For Each row In adapter.GetData()
            Print("GetData", row)
        Next
        Dim data As New sarmayedbDataSet()
        Console.WriteLine("Fill: {0} rows", adapter.Fill(data.moshinfo))
        For Each row In data.moshinfo
            Print("Fill", row)
        Next

        Dim memory As New sarmayedbDataSet1()
        ' The new row joins the table only at AddsarmayegozRow, so values set before then go in
        ' with it.
        Dim first = memory.sarmayegoz.NewsarmayegozRow()
        first.a1 = 100
        first.a2 = "first"
        memory.sarmayegoz.AddsarmayegozRow(first)
        Dim second = memory.sarmayegoz.AddsarmayegozRow(200, "second", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 5, Nothing, "1395", Nothing)
        ' Edits after adding change the row in the table; with no AcceptChanges call, both rows
        ' still show RowState Added.
        first.a2 = "first, changed"
        second.Seta3Null()
        For Each row In memory.sarmayegoz
            Console.WriteLine("sarmayedbDataSet1 row {0}: a1 {1}, a2 {2}, a3 {3}, a25 {4}, year {5}, state {6}", row.id, row.a1, row.a2,
                If(row.Isa3Null(), "null", row.a3), If(row.Isa25Null(), "null", CStr(row.a25)), If(row.IsyearNull(), "null", row.year), row.RowState)
        Next
        ' Indexing (0) needs at least one match; here only the second row has a1 200, so this
        ' prints second.
        Console.WriteLine("found with a1 = 200: {0}", CType(memory.sarmayegoz.Select("a1 = 200")(0), sarmayedbDataSet1.sarmayegozRow).a2)
    End Sub

    ''' <summary>
    ''' Nullable columns are tested with their Is...Null methods before the typed property is read,
    ''' and null ones print as null.
    ''' </summary>
    Private Sub Print(how As String, row As sarmayedbDataSet.moshinfoRow)
        Console.WriteLine("{0}: id {1}, a1 {2}, a2 {3}, a24 {4}, a25 {5}, a26 {6}, year {7}", how, row.id1,
            row.a1, If(row.Isa2Null(), "null", row.a2), row.a24, row.a25, If(row.Isa26Null(), "null", BitConverter.ToString(row.a26)), row.year)
    End Sub
End Module
