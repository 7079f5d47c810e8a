''' <summary>
''' Both lengths start at 0, which refuses every digit, so set IntPartLength and DecPartLength before
''' use.
''' </summary>
Public Class NumberInput

    Private Const DECIMAL_DELIMITER = "."
    '小数点で区切る
    Private _IntPartLength As Integer               '整数部の長さ
    Private _DecPartLength As Integer               '小数点部の長さ

    '整数部の長さ
    Public Property IntPartLength() As Integer
        Get
            Return _IntPartLength
        End Get
        Set(value As Integer)
            _IntPartLength = value
        End Set
    End Property

    '小数点部の長さ
    Public Property DecPartLength As Integer
        Get
            Return _DecPartLength
        End Get
        Set(value As Integer)
            _DecPartLength = value
        End Set
    End Property

    ''' <summary>
    ''' キー入力時の処理
    ''' </summary>
    Private Sub NumberInput_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        'ASCIIコード
        Const KEY_BS As String = vbBack        '「BackSpace」
        Const KEY_0 As Char = "0"c             '「0」
        Const KEY_9 As Char = "9"c             '「9」
        Const KEY_DELIMITER As String = "."    '「.」

        'キー入力チェック
        '[0-9][小数点][BackSpace]以外は無効にする
        If (e.KeyChar < KEY_0 OrElse KEY_9 < e.KeyChar) Then
            Select Case e.KeyChar
                Case KEY_DELIMITER
                Case KEY_BS
                    Exit Sub
                Case Else
                    e.Handled = True
                    Exit Sub
            End Select
        End If

        'すでにフィールド内に小数点がある
        If InStr(Me.Text, DECIMAL_DELIMITER) > 0 Then
            '小数点入力の場合、入力不可
            If (e.KeyChar = DECIMAL_DELIMITER) Then
                e.Handled = True
                Exit Sub
            End If
        End If

        '小数入力チェック
        Dim delimiterPosition As Integer
        ' InStr is 1-based. For "12.3" it returns 3, so Substring(0, 2) is "12" and Substring(3)
        ' is "3".
        delimiterPosition = InStr(Me.Text, DECIMAL_DELIMITER)
        ' Only the part that holds the caret is checked, on the current text and ignoring the
        ' selection. The +1 counts the key being typed.
        If delimiterPosition > 0 Then
            '整数部の長さを超えていないかチェック
            '小数点部を除く
            '１文字作り終えているので、+1
            If Me.SelectionStart < delimiterPosition AndAlso Me.Text.Substring(0, delimiterPosition - 1).Length + 1 > IntPartLength Then
                e.Handled = True
                Exit Sub
            End If
            '小数点部の長さを超えていないかチェック
            '整数部を除く
            '１文字作り終えているので、+1
            If delimiterPosition > 0 Then
                If Me.SelectionStart >= delimiterPosition AndAlso Me.Text.Substring(delimiterPosition).Length + 1 > DecPartLength Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
            '小数点を含めない時の長さで比較
        Else
            '１文字作りおえているので、+1
            If e.KeyChar <> KEY_DELIMITER AndAlso Me.Text.Length + 1 > IntPartLength Then
                ' Without a dot, the text may hold at most IntPartLength digits. With 3, "123"
                ' refuses the next digit but takes the decimal point.
                e.Handled = True
            End If
        End If

    End Sub

End Class
