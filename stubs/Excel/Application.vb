' Stand-in for Microsoft Excel's automation object ("Excel.Application"), which CreateObject
' starts in Common's ExcelManager. Only the members ExcelManager calls are here; the workbook
' work is done by ClosedXML on the real .xlsx file.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application

    Public Property DisplayAlerts As Boolean = True

    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
        Workbooks.Close()
    End Sub

End Class
