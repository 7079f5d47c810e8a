Imports System.IO
Imports ClosedXML.Excel
Imports Common
Imports Xunit

Public Class ExcelManagerTest

    <Fact>
    Public Sub OpensSheetsByNumberAndNameSavesAndWritesPdf()
        ' A GUID name in the temp folder keeps test runs from sharing a file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        Using book As New XLWorkbook
            book.AddWorksheet("届出").Cell(1, 1).Value = "法人番号"
            book.AddWorksheet("集計").Cell(2, 3).Value = 42
            book.SaveAs(path)
        End Using

        ' Not disposed: Dispose releases through Marshal.ReleaseComObject, which takes COM objects only.
        Dim manager As New ExcelManager
        ' A missing file is reported as False rather than thrown.
        Assert.False(manager.Open(path & ".missing"))
        Assert.True(manager.Open(path))
        ' Sheet numbers are 1-based, so 2 is the second sheet added.
        Assert.Equal("集計", manager.GetSheet(2).Name)
        ' With no argument, the first sheet is returned.
        Assert.Equal("届出", manager.GetSheet().Name)
        Assert.Equal("集計", manager.GetSheet("集計").Name)
        ' An unknown sheet name gives Nothing.
        Assert.Null(manager.GetSheet("なし"))
        manager.Save()

        Dim pdf As String = path & ".pdf"
        manager.SavePdf(pdf)
        Dim text As String = File.ReadAllText(pdf)
        Assert.StartsWith("%PDF-1.4", text)
        ' The stub writes one page per worksheet, so two sheets give "/Count 2".
        Assert.Contains("/Count 2", text)
        Assert.EndsWith("%%EOF" & vbLf, text)
    End Sub

End Class
