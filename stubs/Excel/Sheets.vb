Imports ClosedXML.Excel

' Stand-in for Excel's Sheets and Worksheets collections: 1-based, each item with its Name.
Public Class Sheets
    Implements IEnumerable

    Private ReadOnly book As XLWorkbook

    Public Sub New(book As XLWorkbook)
        Me.book = book
    End Sub

    Default Public ReadOnly Property Item(index As Integer) As Worksheet
        Get
            Return New Worksheet(book.Worksheet(index))
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return book.Worksheets.Select(Function(s) New Worksheet(s)).GetEnumerator()
    End Function

End Class

' Stand-in for an Excel worksheet.
Public Class Worksheet

    Private ReadOnly sheet As IXLWorksheet

    Public Sub New(sheet As IXLWorksheet)
        Me.sheet = sheet
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return sheet.Name
        End Get
    End Property

End Class
