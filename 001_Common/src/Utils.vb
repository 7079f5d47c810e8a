' Validates form input strings and numbers, and converts marked-up text for display in a
' RichTextBox. Most format checks accept null or empty input as valid, so presence is tested
' separately by CheckRequired and callers pair it with a format or length check. The range checks
' either return a Boolean or return Nothing on success and an error code chosen by the system
' argument. AddSpecialString wraps selected text in paired marker characters, and
' ConvertSpecialString later reads those markers to raise or lower text, apply italics and turn
' digits into Roman numerals through ConvertNumberToRomen. Other helpers hash strings, test
' encodability and cap a multi-line message at a set number of lines.
Imports System.Drawing.Text
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Windows.Forms

''' <summary>
''' Holds both Protected instance checks, usable only from derived classes, and Shared helpers that
''' can be called without an instance.
''' </summary>
Public Class Utils

    ''' <summary>上矢印特殊文字</summary>
    Public Const UP_STRING As String = "↑"
    ''' <summary>下矢印特殊文字</summary>
    Public Const DOWN_STRING As String = "↓"
    ''' <summary>三角形特殊文字</summary>
    Public Const TRIANGLE As String = "△"
    ''' <summary>逆三角形特殊文字</summary>
    Public Const REVERSE_TRIANGLE As String = "▽"
    ''' <summary>塗り潰し三角形特殊文字</summary>
    Public Const FILLING_TRIANGLE As String = "▲"
    ''' <summary>塗り潰し逆三角形特殊文字</summary>
    Public Const FILLING_REVERSE_TRIANGLE As String = "▼"

    ''' <summary>プラス</summary>
    Private Const PLUS As String = "+"

    ''' <summary>マイナス</summary>
    Private Const MINUS As String = "-"

    ''' <summary>ヨトコード1（真）</summary>
    Private Const YOTOCODE1_VALUE_ONE As String = "1"

    ''' <summary>ヨトコード1（偽）</summary>
    Private Const YOTOCODE1_VALUE_ZERO As String = "0"

    ''' <summary>正規表現（0～9（＋））</summary>
    Private Const REGEXP_ZERO_TO_NINE As String = "^[0-9\+]$"

    ''' <summary>正規表現（1～9（＋））</summary>
    Private Const REGEXP_ONE_TO_NINE As String = "^[1-9\+]$"

    ''' <summary>正規表現（1～5（＋））</summary>
    Private Const REGEXP_ONE_TO_FIVE As String = "^[1-5\+]$"

    ''' <summary>正規表現（1～8（＋））</summary>
    Private Const REGEXP_ONE_TO_EIGHT As String = "^[1-8\+]$"

    ''' <summary>
    ''' Each value selects one pair of marker characters in AddSpecialString, and
    ''' ConvertSpecialString turns that same pair into formatting.
    ''' </summary>
    Public Enum SpecialStrging As Integer
        ' 上詰めカッコ
        WithTop = 1
        ' 下詰めカッコ
        WithBottom = 2
        ' ローマ数字
        Rome = 3
        ' イタリック
        Itaric = 4
    End Enum

    ''' <summary>
    ''' 必須チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:値入力なしのエラー</returns>
    ''' <remarks>必須チェック</remarks>
    Protected Function CheckRequired(checkValue As String) As Boolean
        ' Only null and "" fail here; a string of spaces counts as entered.
        Return Not String.IsNullOrEmpty(checkValue)
    End Function

    ''' <summary>
    ''' 数字（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:数字(半角)以外のエラー</returns>
    ''' <remarks>数字（半角）チェック</remarks>
    Protected Function CheckNumber(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' Empty input passes so that an optional field is not rejected; the same rule recurs
            ' in the checks below.
            Return True
        End If

        ' 数字(0～9,小数点)の判定
        If IsNumeric(checkValue) AndAlso Regex.IsMatch(checkValue, "^[0-9\.]+$") Then
            ' IsNumeric rejects strings such as "1.2.3" that the pattern would allow, while the
            ' pattern rejects signs, commas and exponents that IsNumeric accepts; for example
            ' "1.5" passes and "-1" and "1,000" fail.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 英数字（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:英数字(半角)以外のエラー</returns>
    ''' <remarks>英数字（半角）チェック</remarks>
    Protected Function CheckEngString(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' Only ASCII letters and digits match, so full-width letters fail.
            Return True
        End If

        ' 英数字(0～9,a～Z,A～Z)の判定
        Return Regex.IsMatch(checkValue, "^[0-9a-zA-Z]+$")
    End Function

    ''' <summary>
    ''' 英数字スペース加算文字（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:英数字スペース（半角）以外のエラー</returns>
    ''' <remarks>英数字スペース加算文字（半角）チェック</remarks>
    Protected Function CheckEngShapeString(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' \s also matches tabs and line breaks, not just spaces.
            Return True
        End If

        ' 英数字　加えてスペース、＋、＃(0～9,a～Z,A～Z,スペース,＋,＃)の判定
        Return Regex.IsMatch(checkValue, "^[0-9a-zA-Z\+\#\s]+$")
    End Function

    ''' <summary>
    ''' UKEのNo（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:数字,アルファベット以外のエラー</returns>
    ''' <remarks>UKEのNo（半角）チェック</remarks>
    Protected Function CheckUkeNoString(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' Accepts ASCII letters and digits plus "+", "-" and "*", in any order and count.
            Return True
        End If

        ' 英数字　【*】【-】【+】のみの判定
        Return Regex.IsMatch(checkValue, "^[0-9a-zA-Z\+\-\*]+$")
    End Function

    ''' <summary>
    ''' 数字のみ（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:数字(半角)以外のエラー</returns>
    ''' <remarks>数字のみ（半角）チェック</remarks>
    Protected Function CheckNumberOnly(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            Return True
        End If

        ' 数字(0～9)の判定
        If IsNumeric(checkValue) AndAlso Regex.IsMatch(checkValue, "^[0-9]+$") Then
            ' Only unsigned integers of ASCII digits pass, for example "007" passes and "7.0"
            ' fails.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 電話番号（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:電話番号(半角)以外のエラー</returns>
    ''' <remarks>電話番号（半角）チェック</remarks>
    Protected Function CheckTelephone(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' Hyphens may appear anywhere, including at the start or more than once; parentheses
            ' and spaces fail.
            Return True
        End If

        ' 電話番号(0～9,-)の判定
        Return Regex.IsMatch(checkValue, "^[0-9\-]+$")
    End Function

    ''' <summary>
    ''' 英数記号（半角）チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <returns>T:使用可能な文字列 F:英数記号(半角)以外のエラー</returns>
    ''' <remarks>英数記号（半角）チェック</remarks>
    Protected Function CheckEngNumSymbol(checkValue As String) As Boolean

        ' 入力があるときのみチェックを行う
        If String.IsNullOrEmpty(checkValue) Then
            ' The ranges !-/, :-@, [-` and {-~ cover the printable ASCII punctuation, with ¥
            ' allowed as well; a space does not match.
            Return True
        End If

        ' 半角記号の判定
        Return Regex.IsMatch(checkValue, "^[a-zA-Z0-9!-/:-@¥[-`{-~]+$")
    End Function

    ''' <summary>
    ''' 入力不可能桁数チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <param name="checkDigit">桁数</param>
    ''' <returns>T:使用可能な桁数 F:入力不可能な桁数</returns>
    ''' <remarks>桁数チェック</remarks>
    Protected Function CheckDigitString(checkValue As String, checkDigit As Integer) As Boolean

        ' Counts characters, not bytes; unlike the other checks there is no empty guard, so a
        ' Nothing value throws.
        Return checkValue.Length <= checkDigit
    End Function


    ''' <summary>
    ''' 小数点付数値桁数チェック
    ''' </summary>
    ''' <param name="value">チェック対象</param>
    ''' <param name="intDigit">整数桁数</param>
    ''' <param name="decDigit">小数点以下桁数</param>
    ''' <returns>True：チェックOK　False：チェックNG</returns>
    Protected Function CheckDigitDec(value As String, intDigit As Integer, decDigit As Integer) As Boolean

        ' Empty input is accepted; otherwise the total length is checked first, then the integer
        ' part, then the fraction.
        If String.IsNullOrEmpty(value) Then
            Return True
        End If

        '入力桁数チェック（「.」を含め）
        Dim maxLength As Integer = intDigit + decDigit + 1
        ' The extra 1 allows for the decimal point. With intDigit 3 and decDigit 2 the limit is 6,
        ' so "123.450" (7 characters) fails here even though its trailing zero would later be
        ' trimmed.
        If value.Length > maxLength Then
            Return False
        End If

        'データ数分割
        Dim valData() As String = value.Split("."c)

        '整数部分の桁数チェック
        If valData(0).Length > intDigit Then
            ' A leading sign counts toward the integer digits, so "-12" fails when intDigit is 2.
            Return False
        End If

        '小数点以下桁数がある場合
        If valData.Length = 2 Then
            '末尾の0は無視する
            valData(1) = valData(1).TrimEnd("0"c)

            '小数点以下桁数チェック
            If valData(1).Length > decDigit Then
                ' After trimming, "12.340" leaves "34", which fits decDigit 2, while "1.234"
                ' leaves "234" and fails.
                Return False
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' 入力固定型桁数チェック
    ''' </summary>
    ''' <param name="checkValue">チェック対象</param>
    ''' <param name="CheckDigit">桁数</param>
    ''' <returns>T:使用可能な桁数 F:入力不可能な桁数</returns>
    ''' <remarks>入力固定桁数チェック</remarks>
    Protected Function CheckDigitFixed(checkValue As String, CheckDigit As Integer) As Boolean

        ' Empty input passes; any other length must match exactly.
        If String.IsNullOrEmpty(checkValue) Then
            Return True
        End If

        Return checkValue.Length = CheckDigit
    End Function

    ''' <summary>
    ''' 数値から数値の範囲のチェックを行う
    ''' </summary>
    ''' <param name="CheckNumber">チェックを行う値</param>
    ''' <param name="NumberFrom">範囲の最小値 </param>
    ''' <param name="NumberTo">範囲の最大値</param>
    ''' <returns> T:値は指定範囲内 F:範囲外の値</returns>
    ''' <remarks>数値から数値の範囲のチェック</remarks>
    Public Shared Function CheckValueRange(CheckNumber As Double, NumberFrom As Double, NumberTo As Double) As Boolean

        ' 数値の範囲判定
        If CheckNumber >= NumberFrom AndAlso CheckNumber <= NumberTo Then
            ' Both bounds are inclusive, so 10 passes for the range 10 to 20.
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 数値超過チェック
    ''' </summary>
    ''' <param name="CheckNumber">チェックを行う値</param>
    ''' <param name="Numbermax">値の最大</param>
    ''' <param name="Decimalmax">最大値の範囲　</param>
    ''' <remarks>数値超過は許さない数値から数値の範囲のチェック</remarks>
    Public Shared Function Checkfullovernumber(CheckNumber As Integer, Numbermax As Integer, Decimalmax As Integer, system As String) As String

        ' Returns Nothing when the value passes, otherwise an error code picked by the system
        ' argument.
        Checkfullovernumber = Nothing
        '数値をチェック
        If (CheckNumber < Numbermax Or CheckNumber < Decimalmax) Then
            Checkfullovernumber = Nothing
        ElseIf system = "moushide" Then
            ' "moushide" selects the first code family; any other system string, including
            ' Nothing, falls to the Else branch.
            Checkfullovernumber = "MGE004"
        Else
            Checkfullovernumber = "SGE006"
        End If

    End Function

    ''' <summary>
    ''' 文字超過チェック
    ''' </summary>
    ''' <param name="CheckValue">チェックする文字列</param>
    ''' <param name="Max">文字の最大数</param>
    ''' <remarks>文字が超過
    ''' 使用しない
    ''' </remarks>
    <Obsolete("こちらは使用しない　CheckDigitStringを使用する")> _
    Public Shared Function CheckfulloverValue(CheckValue As String, Max As String, system As String) As String

        ' Nothing means the check passed; a non-Nothing result is an error code for the caller.
        CheckfulloverValue = Nothing
        If (CheckValue < Max) Then
            CheckfulloverValue = Nothing
        ElseIf system = "moushide" Then
            CheckfulloverValue = "MGE004"
        Else
            CheckfulloverValue = "SGE007"
        End If

    End Function

    ''' <summary>
    ''' 数値から数値の範囲のチェックを行う
    ''' </summary>
    ''' <param name="CheckNumber">チェックを行う値</param>
    ''' <param name="NumberFrom">範囲の最小値 </param>
    ''' <param name="NumberTo">範囲の最大値</param>
    ''' <remarks>数値から数値の範囲のチェック</remarks>
    Public Shared Function CheckNumberfromto(CheckNumber As Integer, NumberFrom As Integer, NumberTo As Integer, system As String) As String

        ' Returns Nothing for a value inside the inclusive range and an error code otherwise.
        CheckNumberfromto = Nothing
        ' 数値の範囲判定
        If CheckNumber >= NumberFrom And CheckNumber <= NumberTo Then
            CheckNumberfromto = Nothing
        ElseIf system = "moushide" Then
            CheckNumberfromto = "MGE005"
        Else
            CheckNumberfromto = "SGE008"
        End If

    End Function

    ''' <summary>
    ''' 数値から数値の範囲のチェックを行う(小数点付き)
    ''' </summary>
    ''' <param name="CheckNumber">チェックを行う値</param>
    ''' <param name="NumberFrom">範囲の最小値 </param>
    ''' <param name="NumberTo">範囲の最大値</param>
    ''' <remarks>数値から数値の範囲のチェック</remarks>
    Public Shared Function CheckNumberfromtoDouble(CheckNumber As Double, NumberFrom As Double, NumberTo As Double, system As String) As String

        ' Same as CheckNumberfromto but with Double arguments, so fractional bounds such as 0.5 to
        ' 1.5 can be used.
        CheckNumberfromtoDouble = Nothing
        ' 数値の範囲判定
        If CheckNumber >= NumberFrom And CheckNumber <= NumberTo Then
            CheckNumberfromtoDouble = Nothing
        ElseIf system = "moushide" Then
            CheckNumberfromtoDouble = "MGE005"
        Else
            CheckNumberfromtoDouble = "SGE008"
        End If

    End Function

    ''' <summary>
    ''' チェックを行う値が全角であれば
    ''' </summary>
    ''' <param name="CheckValue">チェックを行う値</param>
    ''' <returns>T:全角のみ F:全角以外を含む</returns>
    ''' <remarks>全角チェック</remarks>
    Public Shared Function CheckZenValue(CheckValue As String) As Boolean
        Dim len As Integer
        CheckZenValue = False

        '除外する文字に置き換える====================================================================================================
        ' マイナスは全角に統一する "−"(全角)→"－"(全角) || "-"(半角)→"－"(全角)

        ' 判定======================================================================================================================
        CheckValue = CheckValue.Replace("−", "－")
        ' Both minus forms are first mapped to the full-width minus so that a hyphen is not
        ' counted as a half-width character.
        CheckValue = CheckValue.Replace("-", "－")

        ' Counts how many Shift_JIS bytes the string needs; full-width characters take two bytes
        ' each and half-width ones take one.
        len = Encoding.GetEncoding("Shift_JIS").GetByteCount(CheckValue)

        ' Passes only when every character took two bytes: "ＡＢ" gives 4 bytes for length 2 and
        ' passes, while "Aあ" gives 3 bytes for length 2 and fails.
        If len = CheckValue.Length * 2 Then
            CheckZenValue = True
        End If

    End Function

    ''' <summary>
    ''' SHA256ハッシュ関数
    ''' </summary>
    ''' <param name="target"></param>
    Public Shared Function GetSha256(target As String) As String

        Dim sha256 As SHA256 = SHA256.Create()
        ' The text is encoded as UTF-8 before hashing, so the same text always yields the same
        ' 32-byte digest.
        Dim result As Byte() = sha256.ComputeHash(Encoding.UTF8.GetBytes(target))
        Dim str As New StringBuilder()
        For index As Integer = 0 To result.Length - 1
            ' Each byte becomes two lowercase hex digits, giving 64 characters in all.
            str.AppendFormat("{0:x2}", result(index))
        Next
        sha256.Dispose()
        ' The hex string is uppercased, so callers comparing against stored hashes must use the
        ' same uppercase form.
        Return str.ToString().ToUpper()

    End Function

    ''' <summary>
    ''' 選択文字列の前後に特殊文字を追加する
    ''' </summary>
    ''' <param name="selectedText">選択された文字列</param>
    ''' <param name="addString">ケース</param>
    ''' <returns>特殊文字を追加</returns>
    Public Shared Function AddSpecialString(selectedText As String, addString As SpecialStrging) As String

        ' An empty selection returns String.Empty, as does a value outside the four enum cases; a
        ' Nothing argument would throw on Length.
        If selectedText.Length > 0 Then

            Select Case addString

                Case SpecialStrging.WithTop
                    ' Raised text is wrapped as ↑text↓; ConvertSpecialString raises the offset at
                    ' the first marker and lowers it again at the second, returning to the
                    ' baseline.
                    Return UP_STRING & selectedText & DOWN_STRING

                Case SpecialStrging.WithBottom
                    ' Lowered text uses the opposite order, ↓text↑, so the offset first drops by 5
                    ' and then comes back up.
                    Return DOWN_STRING & selectedText & UP_STRING

                Case SpecialStrging.Rome
                    Return TRIANGLE & selectedText & REVERSE_TRIANGLE

                Case SpecialStrging.Itaric
                    Return FILLING_TRIANGLE & selectedText & FILLING_REVERSE_TRIANGLE

            End Select
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' 特殊文字列の変換
    ''' </summary>
    ''' <param name="textBox"></param>
    ''' <param name="richTextBox"></param>
    Public Shared Sub ConvertSpecialString(textBox As System.Windows.Forms.TextBox, richTextBox As System.Windows.Forms.RichTextBox)

        Dim textBoxFont = richTextBox.Font
        ' The italic font is built once from the RichTextBox font, and that same font is restored
        ' when italics end.
        Dim italicFont = New Font(textBoxFont.FontFamily, textBoxFont.Size, FontStyle.Italic)

        ' CRLF pairs become single LF characters so each line break is handled as one character in
        ' the loop below.
        Dim tmpString As String = textBox.Text.Replace(Environment.NewLine, vbLf)

        Dim isItalic = False
        ' Clearing the box leaves the caret at the start, so each later SelectedText assignment
        ' appends at the end with the current selection formatting.
        richTextBox.Text = String.Empty

        Dim isRome As Boolean = False

        For Each ch In tmpString.ToCharArray

            Select Case ch
                ' 上つきカッコ
                Case UP_STRING
                    ' Markers are consumed and not written out; each ↑ adds 5 to the offset and
                    ' each ↓ subtracts 5, so nested markers add up.
                    richTextBox.SelectionCharOffset += 5
                    Continue For

                ' 下つきカッコ
                Case DOWN_STRING
                    richTextBox.SelectionCharOffset -= 5
                    Continue For

                ' ローマ数字
                Case TRIANGLE
                    ' Between △ and ▽ the digits are converted to Roman numerals instead of being
                    ' copied.
                    isRome = True
                    Continue For

                Case REVERSE_TRIANGLE
                    isRome = False
                    Continue For

                ' イタリック
                Case FILLING_TRIANGLE
                    ' Setting SelectionFont here makes the characters inserted after it italic
                    ' until ▼ restores the base font.
                    richTextBox.SelectionFont = italicFont
                    isItalic = True
                    Continue For

                Case FILLING_REVERSE_TRIANGLE
                    richTextBox.SelectionFont = textBoxFont
                    isItalic = False
                    Continue For
            End Select


            If isRome Then

                ' 全角で入力された数字を半角へ
                If Regex.IsMatch(ch, "[１-９]") Then
                    ' Only full-width digits 1 to 9 are narrowed; a full-width zero stays as it is
                    ' and is copied unchanged below.
                    ch = CChar(StrConv(ch, VbStrConv.Narrow))
                End If

                Dim tmpInt As Integer
                ' A failed parse leaves tmpInt at 0, so non-digits and "0" both take the plain
                ' branch.
                Integer.TryParse(ch, tmpInt)
                If tmpInt = 0 Then
                    ' 数字以外はそのまま出力
                    richTextBox.SelectedText = richTextBox.SelectedText & ch
                Else
                    ' Digits are converted one at a time, so "12" inside the markers becomes "ⅠⅡ"
                    ' rather than a numeral for twelve.
                    richTextBox.SelectedText = richTextBox.SelectedText & Utils.ConvertNumberToRomen(tmpInt)
                End If
            Else

                ' With the caret at the end and nothing selected, this inserts ch with the current
                ' font and offset.
                richTextBox.SelectedText = richTextBox.SelectedText & ch

                '改行
                If ch = vbLf Then
                    If isItalic Then
                        ' 初期化されてしまうので追加
                        richTextBox.SelectionFont = italicFont
                    End If
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' 数字をローマ数字に変換する
    ''' </summary>
    ''' <param name="num"></param>
    Public Shared Function ConvertNumberToRomen(num As Integer) As String

        ' The lookup table is rebuilt on every call; keys are the numbers 1 to 9.
        Dim ht As New Hashtable
        ht.Add(1, "Ⅰ")
        ht.Add(2, "Ⅱ")
        ht.Add(3, "Ⅲ")
        ht.Add(4, "Ⅳ")
        ht.Add(5, "Ⅴ")
        ht.Add(6, "Ⅵ")
        ht.Add(7, "Ⅶ")
        ht.Add(8, "Ⅷ")
        ht.Add(9, "Ⅸ")

        ' 1～9以外を出力する場合は数字をそのまま返却
        If 0 < num And num < 10 Then
            ' For example 4 returns "Ⅳ", while 0 or 10 take the Else branch and return "0" or
            ' "10".
            Return CStr(ht.Item(num))
        Else
            Return CStr(num)
        End If

    End Function

    ''' <summary>
    ''' EUCに変換可能な文字のみかチェックする
    ''' </summary>
    ''' <param name="checkString">チェック対象</param>
    Public Function CheckConvUnicodeToEuc(checkString As String) As Boolean
        ' Line breaks are removed first so they are not rejected by the range tests below.
        For Each chr As Char In checkString.Replace(vbCrLf, "").Replace(vbLf, "").Replace(vbCr, "").ToCharArray
            ' Asc uses the current ANSI code page, where a character that cannot be mapped comes
            ' back as 63; this rejects such characters while still allowing a real "?".
            If chr <> "?" AndAlso Asc(chr) = 63 Then Return False  '63 = ?
            ' A character passes if its code falls within one of four ranges bounded by the listed
            ' characters; it fails only when it is outside all of them.
            If Asc("亜") > Asc(chr) OrElse Asc(chr) > Asc("熙") Then
                If Asc("　") > Asc(chr) OrElse Asc(chr) > Asc("╂") Then
                    If 32 > Asc(chr) OrElse Asc(chr) > 126 Then  '濁点半角 英数 記号
                        If Asc("･") > Asc(chr) OrElse Asc(chr) > Asc("ﾟ") Then
                            Return False
                        End If
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>構造コード0～9（＋）正規表現チェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isOkPlus">IsOk+フラグ</param>
    ''' <returns>チェック結果（判定）</returns>
    Protected Shared Function CheckKozoCodeZeroToNine(value As String, Optional isOkPlus As Boolean = True) As Boolean

        ' 入力チェック
        If String.IsNullOrEmpty(value) Then
            ' Empty input is valid; otherwise the value must pass the shared length and plus rules
            ' and then the single-character pattern.
            Return True
        End If

        ' 共通チェック
        If Not CheckKozoCodeCommon(value, isOkPlus) Then
            Return False
        End If

        ' 正規表現チェック
        If Not Regex.IsMatch(value, REGEXP_ZERO_TO_NINE) Then
            ' For example "+" passes with the default isOkPlus, but fails already in the shared
            ' check when isOkPlus is False.
            Return False
        End If

        Return True

    End Function

    ''' <summary>構造コード1～9（＋）正規表現チェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isOkPlus">IsOk+フラグ</param>
    ''' <returns>チェック結果（判定）</returns>
    Protected Shared Function CheckKozoCodeOneToNine(value As String, Optional isOkPlus As Boolean = True) As Boolean

        ' 入力チェック
        If String.IsNullOrEmpty(value) Then
            Return True
        End If

        ' 共通チェック
        If Not CheckKozoCodeCommon(value, isOkPlus) Then
            Return False
        End If

        ' 正規表現チェック
        If Not Regex.IsMatch(value, REGEXP_ONE_TO_NINE) Then
            ' "0" is rejected here although it passes CheckKozoCodeZeroToNine.
            Return False
        End If

        Return True

    End Function

    ''' <summary>構造コード1～5（＋）正規表現チェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isOkPlus">IsOk+フラグ</param>
    ''' <returns>チェック結果（判定）</returns>
    Protected Shared Function CheckKozoCodeOneToFive(value As String, Optional isOkPlus As Boolean = True) As Boolean

        ' 入力チェック
        If String.IsNullOrEmpty(value) Then
            Return True
        End If

        ' 共通チェック
        If Not CheckKozoCodeCommon(value, isOkPlus) Then
            Return False
        End If

        ' 正規表現チェック
        If Not Regex.IsMatch(value, REGEXP_ONE_TO_FIVE) Then
            ' "6" passes the shared check but fails this pattern, so the result is False.
            Return False
        End If

        Return True

    End Function

    ''' <summary>構造コード1～8（＋）正規表現チェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isOkPlus">IsOk+フラグ</param>
    ''' <returns>チェック結果（判定）</returns>
    Protected Shared Function CheckKozoCodeOneToEight(value As String, Optional isOkPlus As Boolean = True) As Boolean

        ' 入力チェック
        If String.IsNullOrEmpty(value) Then
            Return True
        End If

        ' 共通チェック
        If Not CheckKozoCodeCommon(value, isOkPlus) Then
            Return False
        End If

        ' 正規表現チェック
        If Not Regex.IsMatch(value, REGEXP_ONE_TO_EIGHT) Then
            ' "9" fails this pattern while "8" and "+" pass.
            Return False
        End If

        Return True

    End Function

    ''' <summary>ヨトコードチェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isFile">ファイルフラグ</param>
    ''' <remarks>0:偽 !0:真</remarks>
    ''' <returns>チェック結果（判定）</returns>
    Protected Shared Function CheckYotoCode(value As String, Optional isFile As Boolean = False) As Boolean

        ' 入力チェック
        If String.IsNullOrEmpty(value) Then
            Return True
        End If

        ' チェック
        If isFile Then

            ' With isFile set, only the strings "1" and "0" are accepted.
            If YOTOCODE1_VALUE_ONE.Equals(value) OrElse YOTOCODE1_VALUE_ZERO.Equals(value) Then
                Return True
            Else
                Return False
            End If
        Else
            ' Without isFile, only a single "+" or "-" is accepted, so "1" fails in this mode.
            If PLUS.Equals(value) OrElse MINUS.Equals(value) Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>構造コード共通チェック</summary>
    ''' <param name="value">チェック対象の値</param>
    ''' <param name="isOkPlus">IsOk+フラグ</param>
    ''' <returns>チェック結果（判定）</returns>
    Private Shared Function CheckKozoCodeCommon(value As String, isOkPlus As Boolean) As Boolean

        ' 桁数
        If value.Length > 1 Then
            ' Codes are at most one character, so "12" fails before any pattern is applied.
            Return False
        End If

        ' IsOk+判定
        If Not isOkPlus AndAlso value.Contains(PLUS) Then
            ' A plus is refused only when the caller passes isOkPlus False; the default allows it.
            Return False
        End If

        Return True

    End Function

    ''' <summary>該当件数を超えた場合（max + 以下、表示しきれないエラーあり）</summary>
    ''' <param name="str">検証対象文字列</param>
    ''' <param name="length">固定長</param>
    ''' <returns>max + 以下、表示しきれないエラー有りの文字列対応</returns>
    Public Shared Function CutOverLines(str As String, length As Integer) As String

        Dim retStr As String = str

        ' Splits on vbNewLine, so the line count assumes CRLF breaks.
        Dim maches() As String = Split(str, vbNewLine)

        ' Text with no more lines than the limit is returned unchanged, without a trailing line
        ' break.
        If maches.Length > length Then

            Dim result As New List(Of String)

            result.AddRange(maches)
            result.RemoveRange(length, maches.Length - length)

            Dim sb As New StringBuilder
            For Each line As String In result

                sb.AppendLine(line)

            Next

            ' The notice is added as an extra line after the kept lines, so the result has length
            ' + 1 lines and ends with a line break.
            sb.AppendLine("以下、表示しきれないエラーあり")
            retStr = sb.ToString

        End If

        Return retStr

    End Function

End Class
