' Drives Excel through late-bound COM: constructing the object starts an Excel application and
' takes its workbook collection, and one workbook at a time is opened into a shared field. Callers
' then read sheets from it, save it or export it as PDF, so Open must succeed first. Close
' releases only the workbook, while ReleaseExcel, also reached through Dispose, tears down the
' workbook, then the collection, then the application.
Imports System.IO

Public Class ExcelManager

    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so the Excel application exists before
    ''' alerts are turned off.
    ''' </summary>
    Private application As Object = CreateObject("Excel.Application")
    Private workbooks As Object = application.Workbooks
    Private workbook As Object

    Public Sub New()
        application.DisplayAlerts = False
    End Sub

    Public Sub ReNew()
        ' Recreates the application and collection that the initializers set up, so the object
        ' works again after ReleaseExcel has cleared them.
        application = CreateObject("Excel.Application")
        workbooks = application.Workbooks
        application.DisplayAlerts = False
    End Sub

    Public Function Open(ByVal fileFullPath As String) As Boolean
        If File.Exists(fileFullPath) = False Then
            Return False
        End If

        Try
            ' Opening another file replaces the workbook reference held in the field.
            workbook = workbooks.Open(fileFullPath)
        Catch ex As Exception
            LogManager._logger.ErrorFormat( _
                "{0} Message：{1}" & vbCrLf & "StackTrace：" & vbCrLf & "{2}", _
                System.Reflection.MethodBase.GetCurrentMethod().Name, _
                ex.Message, ex.StackTrace)
            Return False
        End Try

        Return True
    End Function

    Public Function Close() As Boolean
        If workbook Is Nothing Then
            Return True
        End If

        Try
            workbook.Close()
            Runtime.InteropServices.Marshal.ReleaseComObject(workbook)
            workbook = Nothing
        Catch ex As Exception
            LogManager._logger.ErrorFormat( _
                "{0} Message：{1}" & vbCrLf & "StackTrace：" & vbCrLf & "{2}", _
                System.Reflection.MethodBase.GetCurrentMethod().Name, _
                ex.Message, ex.StackTrace)
            Return False
        End Try

        Return True
    End Function

    Public Function GetWorkbook() As Object
        Return workbook
    End Function

    Public Function GetSheet(Optional ByVal sheetNo As Integer = 1) As Object
        If workbook Is Nothing Then
            Return Nothing
        End If

        ' Worksheet indexes are one-based, so the default returns the first sheet.
        Return workbook.Worksheets(sheetNo)
    End Function

    Public Function GetSheet(ByVal sheetName As String) As Object
        If workbook Is Nothing Then
            Return Nothing
        End If

        Dim i As Integer = 1
        For Each sheet In workbook.Worksheets
            ' Matching is case-sensitive, and i tracks the one-based position so the first sheet
            ' with that name is returned.
            If sheetName.Equals(sheet.Name) Then
                Return workbook.Worksheets(i)
            End If

            i += 1
        Next

        Return Nothing
    End Function

    Public Sub SavePdf(ByVal savePath As String)
        ' Called by reflection with positional arguments. Type.Missing leaves the trailing
        ' optional ones at Excel's defaults, and an open workbook is required.
        workbook.GetType().InvokeMember("ExportAsFixedFormat", _
          System.Reflection.BindingFlags.InvokeMethod, Nothing, _
          workbook, New Object() {0, savePath, 0, True, _
          False, Type.Missing, _
          Type.Missing, Type.Missing, _
          Type.Missing}, Nothing)
    End Sub

    Public Sub Save()
        workbook.Save()
    End Sub

    Public Sub ReleaseExcel()
        If Not (workbook Is Nothing) Then
            workbook.Close()
            ' Each object is closed or quit before its COM reference is released, then set to
            ' Nothing so a repeated call skips it.
            Runtime.InteropServices.Marshal.ReleaseComObject(workbook)
            workbook = Nothing
        End If

        If Not (workbooks Is Nothing) Then
            workbooks.Close()
            Runtime.InteropServices.Marshal.ReleaseComObject(workbooks)
            workbooks = Nothing
        End If

        If Not (application Is Nothing) Then
            application.Quit()
            Runtime.InteropServices.Marshal.ReleaseComObject(application)
            application = Nothing
        End If
    End Sub

#Region "IDisposable Support"

    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not disposedValue Then
            ReleaseExcel()
        End If
        ' The flag is set after the first call, so later Dispose calls do nothing.
        disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub

#End Region

End Class
