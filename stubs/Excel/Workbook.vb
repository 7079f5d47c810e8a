Imports System.IO
Imports System.Text
Imports ClosedXML.Excel

' Stand-in for an Excel workbook: its sheets, Save, Close and the PDF export, over ClosedXML.
Public Class Workbook

    Private ReadOnly book As XLWorkbook

    Public Sub New(book As XLWorkbook)
        Me.book = book
    End Sub

    ''' <summary>
    ''' The worksheets, 1-based as in Excel.
    ''' </summary>
    Public ReadOnly Property Worksheets As Sheets
        Get
            Return New Sheets(book)
        End Get
    End Property

    Public ReadOnly Property Sheets As Sheets
        Get
            Return Worksheets
        End Get
    End Property

    Public Sub Save()
        book.Save()
    End Sub

    Public Sub Close()
        book.Dispose()
    End Sub

    ''' <summary>
    ''' Type 0 (PDF) writes a plain PDF with one page a worksheet, its cell text a line a row.
    ''' </summary>
    Public Sub ExportAsFixedFormat(Type As Object, Filename As Object, Optional Quality As Object = Nothing,
                                   Optional IncludeDocProperties As Object = Nothing, Optional IgnorePrintAreas As Object = Nothing,
                                   Optional From As Object = Nothing, Optional [To] As Object = Nothing,
                                   Optional OpenAfterPublish As Object = Nothing, Optional FixedFormatExtClassPtr As Object = Nothing)
        ' Excel also writes XPS for type 1; this stub throws for every type but 0 and ignores
        ' every optional argument, such as From, To and IgnorePrintAreas.
        If CInt(Type) <> 0 Then Throw New NotSupportedException("Only PDF (0) is written.")
        Dim pages As New List(Of String)
        For Each sheet As IXLWorksheet In book.Worksheets
            Dim content As New StringBuilder("BT /F1 10 Tf 12 TL 40 800 Td")
            For Each row As IXLRow In sheet.RowsUsed()
                ' Only the formatted text of used cells goes out, one line a row, without the
                ' layout, fonts or print areas that Excel renders.
                Dim text As String = String.Join("  ", row.CellsUsed().Select(Function(c) c.GetFormattedString()))
                content.Append(" <").Append(BitConverter.ToString(Encoding.BigEndianUnicode.GetBytes(text)).Replace("-", "")).Append("> ' ")
            Next
            pages.Add(content.Append(" ET").ToString())
        Next
        WritePdf(CStr(Filename), pages)
    End Sub

    ''' <summary>
    ''' Objects: 1 catalog, 2 page tree, 3 font (Japanese CID font, UCS-2), then a page and its content per sheet.
    ''' </summary>
    Private Shared Sub WritePdf(path As String, pages As List(Of String))
        Dim objects As New List(Of String) From {
            "<< /Type /Catalog /Pages 2 0 R >>",
            "<< /Type /Pages /Kids [" & String.Join(" ", pages.Select(Function(p, i) (4 + i * 2) & " 0 R")) & "] /Count " & pages.Count & " >>",
            "<< /Type /Font /Subtype /Type0 /BaseFont /HeiseiKakuGo-W5 /Encoding /UniJIS-UCS2-H /DescendantFonts [<< /Type /Font /Subtype /CIDFontType0 /BaseFont /HeiseiKakuGo-W5 /CIDSystemInfo << /Registry (Adobe) /Ordering (Japan1) /Supplement 2 >> >>] >>"}
        For i As Integer = 0 To pages.Count - 1
            objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + i * 2) & " 0 R >>")
            objects.Add("<< /Length " & Encoding.ASCII.GetByteCount(pages(i)) & " >>" & vbLf & "stream" & vbLf & pages(i) & vbLf & "endstream")
        Next
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Integer)
        For i As Integer = 0 To objects.Count - 1
            offsets.Add(pdf.Length)
            pdf.Append(i + 1).Append(" 0 obj" & vbLf).Append(objects(i)).Append(vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = pdf.Length
        pdf.Append("xref" & vbLf & "0 ").Append(objects.Count + 1).Append(vbLf & "0000000000 65535 f " & vbLf)
        For Each offset As Integer In offsets
            pdf.Append(offset.ToString("D10")).Append(" 00000 n " & vbLf)
        Next
        pdf.Append("trailer << /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R >>" & vbLf & "startxref" & vbLf).Append(xref).Append(vbLf & "%%EOF" & vbLf)
        File.WriteAllText(path, pdf.ToString(), Encoding.ASCII)
    End Sub

End Class
