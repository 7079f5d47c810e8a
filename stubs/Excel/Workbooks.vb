' Stand-in for Excel's Workbooks collection: opens .xlsx files with ClosedXML.
Public Class Workbooks

    Private ReadOnly opened As New List(Of Workbook)

    Public Function Open(fileName As String) As Workbook
        Dim book As New Workbook(New ClosedXML.Excel.XLWorkbook(fileName))
        opened.Add(book)
        Return book
    End Function

    Public Sub Close()
        For Each book As Workbook In opened
            book.Close()
        Next
        opened.Clear()
    End Sub

End Class
