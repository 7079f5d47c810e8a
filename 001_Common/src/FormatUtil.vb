Public Class FormatUtil

    ''' <summary>
    ''' "a/b/c" becomes "a年b月c日" without padding or validation. Text with fewer than three parts is
    ''' returned unchanged, and parts after the third are dropped.
    ''' </summary>
    Public Function DateFormatYYYYMMDD(ByVal dt As String) As String
        If String.IsNullOrEmpty(dt) Then Return dt
        Dim dtStr As String = dt
        Dim datePart As String() = dt.Split("/"c)
        If datePart.Count >= 3 Then
            dtStr = datePart(0) + "年" + datePart(1) + "月" + datePart(2) + "日"
        End If
        Return dtStr
    End Function

End Class
