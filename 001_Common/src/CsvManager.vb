' Writes a DataTable to a Shift_JIS CSV file, quoting every field and separating lines with CR LF.
' Each method builds the whole text in a StringBuilder and writes it with one call, though a
' non-append writer has already emptied the file when it opens. Errors are logged through
' LogManager's shared logger and reported as False rather than thrown.
Imports System.Text

Public Class CsvManager

    ''' <summary>
    ''' Returns True when the file was written and False when any step threw. With isAppend the text
    ''' goes after the file's current end; otherwise the file is replaced.
    ''' </summary>
    Public Function CreateCsv(dt As DataTable, csvPath As String, Optional ByVal isAppend As Boolean = False) As Boolean
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
            sw = New System.IO.StreamWriter(csvPath, isAppend, enc)
            Dim colCount As Integer = dt.Columns.Count
            Dim lastColIndex As Integer = colCount - 1

            Dim stBuilder As StringBuilder = New StringBuilder()

            ' Rows are written without a trailing newline, so an appended block starts with CR LF
            ' to put its header on a new line.
            If isAppend Then
                stBuilder.Append(vbCrLf)
            End If

            ' ヘッダー出力
            For i As Integer = 0 To colCount - 1
                ' The header uses the column Caption, which is the column name unless a caption
                ' was set.
                Dim field As String = dt.Columns(i).Caption
                field = EncDoubleQuotes(field)
                stBuilder.Append(field)

                ' 最終列の場合はコンマは付与しない
                If lastColIndex > i Then
                    stBuilder.Append(","c)
                End If
            Next

            stBuilder.Append(vbCrLf)

            ' 行データ設定
            For i As Integer = 0 To dt.Rows.Count - 1
                For j As Integer = 0 To colCount - 1
                    Dim field As String = dt.Rows(i)(j).ToString()
                    If Not String.IsNullOrEmpty(field) AndAlso field.IndexOf("−") >= 0 Then
                        ' ハイフン（半角-）を全角－に変換する
                        field = field.Replace("−"c, "－"c)
                    End If
                    ' 処分年月日の場合、配列で処理する
                    If IsArray(dt.Rows(i)(j)) Then
                        Dim sbField As New StringBuilder
                        For Each b As Byte In dt.Rows(i)(j)
                            If b < 16 Then sbField.Append("0")
                            sbField.Append(Convert.ToString(b, 16))
                        Next
                        field = sbField.ToString()
                    End If
                    field = EncDoubleQuotes(field)
                    stBuilder.Append(field)

                    ' 最終列の場合はコンマは付与しない
                    If lastColIndex > j Then
                        stBuilder.Append(","c)
                    End If
                Next
                ' 最終行の場合は改行は付与しない
                If i < dt.Rows.Count - 1 Then
                    stBuilder.Append(vbCrLf)
                End If
            Next
            ' ファイル書き込み
            sw.Write(stBuilder.ToString())
            sw.Close()
        Catch ex As Exception
            ' MSG_EXCEPTION_FORMAT takes the method name, message and stack trace. The Finally
            ' block still closes the writer before False is returned.
            LogManager._logger.ErrorFormat(LogManager.MSG_EXCEPTION_FORMAT, Reflection.MethodBase.GetCurrentMethod().Name, ex.Message, ex.StackTrace)
            Return False
        Finally
            If sw IsNot Nothing Then sw.Close()
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Writes two CSV blocks from one table. The first holds columns 0 to 10, with the first two
    ''' characters of each caption dropped, and the values of the first row only. The second holds
    ''' columns 11 onward with normal captions and every row. Fewer than 11 columns or a caption
    ''' shorter than two characters throws, so the method returns False.
    ''' </summary>
    Public Function CreateCsvMG018(dt As DataTable, csvPath As String, Optional ByVal isAppend As Boolean = False) As Boolean
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
            sw = New System.IO.StreamWriter(csvPath, isAppend, enc)
            Dim colCount As Integer = dt.Columns.Count
            Dim lastColIndex As Integer = colCount - 1

            Dim stBuilder As StringBuilder = New StringBuilder()

            If isAppend Then
                stBuilder.Append(vbCrLf)
            End If

            For i As Integer = 0 To 10
                Dim field As String = dt.Columns(i).Caption.Substring(2)
                field = EncDoubleQuotes(field)
                stBuilder.Append(field)

                If 10 > i Then
                    stBuilder.Append(","c)
                End If
            Next

            stBuilder.Append(vbCrLf)

            ' With no rows the value line stays empty, but its CR LF is still written.
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To 10
                    Dim field As String = dt.Rows(0)(i).ToString()
                    field = EncDoubleQuotes(field)
                    stBuilder.Append(field)

                    If 10 > i Then
                        stBuilder.Append(","c)
                    End If
                Next
            End If
            stBuilder.Append(vbCrLf)

            ' In append mode a blank line separates the two blocks; otherwise the second header
            ' follows directly.
            If isAppend Then
                stBuilder.Append(vbCrLf)
            End If

            ' ヘッダー出力
            For i As Integer = 11 To colCount - 1
                Dim field As String = dt.Columns(i).Caption
                field = EncDoubleQuotes(field)
                stBuilder.Append(field)

                ' 最終列の場合はコンマは付与しない
                If lastColIndex > i Then
                    stBuilder.Append(","c)
                End If
            Next

            stBuilder.Append(vbCrLf)

            ' 行データ設定
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Unlike CreateCsv, no character replacement or byte-array handling is done here.
                For j As Integer = 11 To colCount - 1
                    Dim field As String = dt.Rows(i)(j).ToString()
                    field = EncDoubleQuotes(field)
                    stBuilder.Append(field)

                    ' 最終列の場合はコンマは付与しない
                    If lastColIndex > j Then
                        stBuilder.Append(","c)
                    End If
                Next
                ' 最終行の場合は改行は付与しない
                If i < dt.Rows.Count - 1 Then
                    stBuilder.Append(vbCrLf)
                End If
            Next
            ' ファイル書き込み
            sw.Write(stBuilder.ToString())
            sw.Close()
        Catch ex As Exception
            LogManager._logger.ErrorFormat(LogManager.MSG_EXCEPTION_FORMAT, Reflection.MethodBase.GetCurrentMethod().Name, ex.Message, ex.StackTrace)
            Return False
        Finally
            If sw IsNot Nothing Then sw.Close()
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Doubles each embedded quote and wraps the field in quotes, so commas and quotes stay inside
    ''' one field: ab"c becomes "ab""c".
    ''' </summary>
    Private Function EncDoubleQuotes(ByVal field As String) As String
        If field.IndexOf(""""c) > -1 Then
            field = field.Replace("""", """""")
        End If
        Return """" & field & """"
    End Function

End Class
