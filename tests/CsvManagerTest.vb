Imports System.IO
Imports System.Text
Imports Common
Imports Xunit

Public Class CsvManagerTest

    <Fact>
    Public Sub CreateCsvWritesQuotedShiftJis()
        Dim dt As New DataTable
        dt.Columns.Add("名称")
        dt.Columns.Add("処分年月日", GetType(Byte()))
        ' The name holds a quote and a minus sign. The byte array becomes lowercase hex, {5, 255}
        ' giving "05ff".
        dt.Rows.Add("A""B−C", New Byte() {5, 255})
        Dim path As String = IO.Path.GetTempFileName()

        Assert.True(New CsvManager().CreateCsv(dt, path))

        ' Every field is quoted and inner quotes are doubled. The minus sign is expected as the
        ' full-width hyphen, lines are joined by CRLF, and no line break follows the last row.
        Dim expected As Byte() = Encoding.GetEncoding("Shift_JIS").GetBytes(
            """名称"",""処分年月日""" & vbCrLf & """A""""B－C"",""05ff""")
        Assert.Equal(expected, File.ReadAllBytes(path))
    End Sub

    <Fact>
    Public Sub CreateCsvMG018WritesSummaryThenDetail()
        Dim dt As New DataTable
        For i As Integer = 0 To 10
            dt.Columns.Add("見出" & i)
        Next
        dt.Columns.Add("名称")
        dt.Columns.Add("数量")
        ' Each row has 13 values: 11 summary columns, then the two detail columns.
        dt.Rows.Add(Enumerable.Range(0, 11).Select(Function(i) CObj("v" & i)).Concat({"A""B", "1"}).ToArray())
        dt.Rows.Add(Enumerable.Range(0, 11).Select(Function(i) CObj("w" & i)).Concat({"C", "2"}).ToArray())
        Dim path As String = IO.Path.GetTempFileName()

        Assert.True(New CsvManager().CreateCsvMG018(dt, path))

        Dim quoted = Function(values As IEnumerable(Of String)) String.Join(",", values.Select(Function(v) """" & v & """"))
        ' The summary is written as a line of column indices 0 to 10 and a line holding the first
        ' row's 11 values; the second row's w values are not expected. The detail block follows,
        ' with its header and both rows.
        Dim expected As Byte() = Encoding.GetEncoding("Shift_JIS").GetBytes(
            quoted(Enumerable.Range(0, 11).Select(Function(i) i.ToString)) & vbCrLf &
            quoted(Enumerable.Range(0, 11).Select(Function(i) "v" & i)) & vbCrLf &
            """名称"",""数量""" & vbCrLf & """A""""B"",""1""" & vbCrLf & """C"",""2""")
        Assert.Equal(expected, File.ReadAllBytes(path))

        ' A table too narrow for the summary fails, and the file is not left open.
        Dim narrow As New DataTable
        narrow.Columns.Add("見出")
        ' A one-column table has too few columns for the 11-column summary, so the call returns
        ' False.
        Assert.False(New CsvManager().CreateCsvMG018(narrow, path))
        ' Overwriting would throw if CreateCsvMG018 still held the file open.
        File.WriteAllText(path, "")
    End Sub

End Class
