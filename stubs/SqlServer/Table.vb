' Stand-in for SQL Server: the table dbo.sarmayegoz and the two statements it answers.
Public Class Table
    Public Shared ReadOnly Columns As String() =
        {"id"}.Concat(Enumerable.Range(1, 26).Select(Function(i) "a" & i)).Concat({"year"}).ToArray()
    Private Shared ReadOnly rows As New List(Of Object())
    Private Shared lastId As Long

    Private Shared ReadOnly selectAll As New Regex("^\s*SELECT\s+(?<cols>[\w\s,\[\]]+?)\s+FROM\s+(\[?dbo\]?\.)?\[?sarmayegoz\]?\s*;?\s*$", RegexOptions.IgnoreCase)
    Private Shared ReadOnly insert As New Regex("^\s*INSERT\s+INTO\s+(\[?dbo\]?\.)?\[?sarmayegoz\]?\s*\((?<cols>[^)]*)\)\s*VALUES\s*\((?<vals>[^)]*)\)\s*;?\s*$", RegexOptions.IgnoreCase)

    Public Shared Function TypeOf_(column As String) As Type
        Select Case column
            Case "id", "a25" : Return GetType(Long)
            Case "a26" : Return GetType(Byte())
            Case Else : Return GetType(String)
        End Select
    End Function

    Private Shared Function Names(list As String) As String()
        Return list.Split(","c).Select(Function(c) c.Trim().Trim("["c, "]"c)).ToArray()
    End Function

    ''' <summary>Runs one statement: a SELECT gives its columns and rows, an INSERT the rows it added.</summary>
    Public Shared Function Execute(sql As String, parameters As Dictionary(Of String, Object),
                                   ByRef resultColumns As String(), ByRef resultRows As List(Of Object())) As Integer
        Dim m = selectAll.Match(sql)
        SyncLock rows
            If m.Success Then
                resultColumns = Names(m.Groups("cols").Value)
                If resultColumns.Any(Function(c) Not Columns.Contains(c)) Then Throw New InvalidDataException("Invalid column name.")
                Dim indexes = resultColumns.Select(Function(c) Array.IndexOf(Columns, c)).ToArray()
                resultRows = rows.Select(Function(r) indexes.Select(Function(i) r(i)).ToArray()).ToList()
                Return resultRows.Count
            End If
            m = insert.Match(sql)
            If m.Success Then
                Dim cols = Names(m.Groups("cols").Value)
                Dim vals = Names(m.Groups("vals").Value)
                If cols.Length <> vals.Length OrElse cols.Any(Function(c) c = "id" OrElse Not Columns.Contains(c)) Then
                    Throw New InvalidDataException("Invalid INSERT into dbo.sarmayegoz.")
                End If
                Dim row(Columns.Length - 1) As Object
                lastId += 1
                row(0) = lastId
                For i = 0 To cols.Length - 1
                    ' Each value must name a parameter, so a literal such as 5 fails here, whereas
                    ' SQL Server accepts literals. The value is also stored as it arrives, without
                    ' conversion to the column's type.
                    If Not parameters.ContainsKey(vals(i)) Then Throw New InvalidDataException("Must declare the scalar variable """ & vals(i) & """.")
                    row(Array.IndexOf(Columns, cols(i))) = parameters(vals(i))
                Next
                rows.Add(row)
                Return 1
            End If
        End SyncLock
        Throw New InvalidDataException("The stand-in answers only the SELECT and INSERT of dbo.sarmayegoz.")
    End Function
End Class
