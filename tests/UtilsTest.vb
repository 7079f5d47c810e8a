Imports System.Globalization
Imports System.Threading
Imports Common
Imports Xunit

Public Class UtilsTest

    ''' <summary>
    ''' A calling program's own check class, as it reaches Utils' protected checks.
    ''' </summary>
    Private Class InputCheck
        Inherits Utils

        Public Function DigitDec(value As String, intDigit As Integer, decDigit As Integer) As Boolean
            Return CheckDigitDec(value, intDigit, decDigit)
        End Function
    End Class

    <Fact>
    Public Sub InputChecks()
        Assert.True(Utils.CheckZenValue("ＡＢ化学－"))
        Assert.False(Utils.CheckZenValue("ＡBＣ"))

        Dim check As New InputCheck
        Assert.True(check.DigitDec("123.45", 3, 2))
        Assert.True(check.DigitDec("12.50", 3, 1))
        Assert.False(check.DigitDec("1234", 3, 2))
        Assert.False(check.DigitDec("12.345", 3, 2))

        Dim lines As String = String.Join(vbNewLine, {"a", "b", "c", "d"})
        Assert.Equal(String.Join(Environment.NewLine, {"a", "b", "以下、表示しきれないエラーあり", ""}), Utils.CutOverLines(lines, 2))
        Assert.Equal(lines, Utils.CutOverLines(lines, 4))

        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP")
        Try
            Assert.True(check.CheckConvUnicodeToEuc("化学物質 ABC-1" & vbCrLf & "ｱｲ"))
            Assert.False(check.CheckConvUnicodeToEuc("化学😀"))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub SpecialStrings()
        Assert.Equal(Utils.TRIANGLE & "12" & Utils.REVERSE_TRIANGLE, Utils.AddSpecialString("12", Utils.SpecialStrging.Rome))

        Using textBox As New TextBox, richTextBox As New RichTextBox
            textBox.Text = "H↓2↑O △4▽ ▲x▼"
            Utils.ConvertSpecialString(textBox, richTextBox)
            Assert.Equal("H2O Ⅳ x", richTextBox.Text)
        End Using

        Assert.Equal("Ⅳ", Utils.ConvertNumberToRomen(4))
        Assert.Equal("12", Utils.ConvertNumberToRomen(12))
    End Sub

    <Fact>
    Public Sub DateFormatYYYYMMDD()
        Dim format As New FormatUtil
        Assert.Equal("2024年4月1日", format.DateFormatYYYYMMDD("2024/4/1"))
        Assert.Equal("2024/4", format.DateFormatYYYYMMDD("2024/4"))
    End Sub

End Class
