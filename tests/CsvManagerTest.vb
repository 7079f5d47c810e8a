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
        dt.Rows.Add("A""B−C", New Byte() {5, 255})
        Dim path As String = IO.Path.GetTempFileName()

        Assert.True(New CsvManager().CreateCsv(dt, path))

        Dim expected As Byte() = Encoding.GetEncoding("Shift_JIS").GetBytes(
            """名称"",""処分年月日""" & vbCrLf & """A""""B－C"",""05ff""")
        Assert.Equal(expected, File.ReadAllBytes(path))
    End Sub

End Class
