Imports System.Reflection
Imports Common
Imports Xunit

' Windows Forms controls are made on one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CommonControlsTest

    ''' <summary>
    ''' The search covers all descendants and takes the first match; a missing name gives an empty
    ''' array, so (0) throws IndexOutOfRangeException and fails the test.
    ''' </summary>
    Friend Shared Function Find(parent As Control, name As String) As Control
        Return parent.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub OfferHeaderShowsCompanyCodeAndName()
        ' The values go into OfferHeaderModule first, and GamenNameDisp is called afterwards; the
        ' label is expected to show the code and the name joined with no separator.
        OfferHeaderModule.SetMoshidesha("12345", "株式会社テスト")
        Using large As New OfferHeaderLargeControl, middle As New OfferHeaderMiddleControl
            large.GamenNameDisp()
            middle.GamenNameDisp()
            Assert.Equal("12345株式会社テスト", Find(large, "Lbl_OfferDisp").Text)
            Assert.Equal("12345株式会社テスト", Find(middle, "Lbl_OfferDisp").Text)
        End Using
        ' 会社コード5桁＋法人名14文字を超える分は省略
        OfferHeaderModule.SetMoshidesha("12345", New String("名"c, 15))
        Using middle As New OfferHeaderMiddleControl
            middle.GamenNameDisp()
            Assert.Equal("12345" & New String("名"c, 14) & "...", Find(middle, "Lbl_OfferDisp").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZalvonoFooterShowsItsMessage()
        Using footer As New ZalvonoFooterControl
            footer.MessaegeDisp("登録しました。")
            Assert.Equal("登録しました。", Find(footer, "Lbl_Footer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZalvonoHeaderModuleIsUsableFromAnotherProgram()
        ' Any registered screen ID will do; it is expected to come back as the last entry of
        ' ZalvonoGamenList.
        Dim gamenId As String = Constants.EXAMINATION_GAMEN.Keys.First
        ZalvonoHeaderModule.setZalvonoGamen(gamenId)
        Assert.Equal(Constants.EXAMINATION_GAMEN(gamenId), ZalvonoHeaderModule.ZalvonoGamenList.Values.Last)
        ZalvonoHeaderModule.delZalvonoGamen()
    End Sub

    <Theory>
    <InlineData("ZEN_KAKUNIN_T")>
    <InlineData("ZEN_JISSEKI_T")>
    <InlineData("ZEN_KANKYO_KAKUNIN_T")>
    <InlineData("ZEN_KANKYO_JISSEKI_T")>
    Public Sub SignBoxesTakeOnlyPlusAndMinus(boxName As String)
        Using control As New ComputerProcessingH30Control
            Dim box As Control = Find(control, boxName)
            ' Handled stays False for "+" and "-", so they are typed, and a digit such as "5" is
            ' swallowed.
            Assert.False(PressKey(box, "+"c))
            Assert.False(PressKey(box, "-"c))
            Assert.True(PressKey(box, "5"c))
        End Using
    End Sub

    ''' <summary>
    ''' Raises KeyPress on the box as typing does; True when the key is swallowed.
    ''' </summary>
    Private Shared Function PressKey(box As Control, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection calls it; the handlers receive this same args
        ' object, and whatever they set in Handled can be read afterwards.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub StructuralFormulaTabGoesFromBox23ToBox24()
        Using control As New StructuralFormulaLblControl
            ' Forward tab order from box 23 must reach box 24, and starting from Nothing must land
            ' on box 1.
            Assert.Same(Find(control, "KOZOCODE_24"), control.GetNextControl(Find(control, "KOZOCODE_23"), True))
            Assert.Same(Find(control, "KOZOCODE_1"), control.GetNextControl(Nothing, True))
        End Using
    End Sub

    <Fact>
    Public Sub ComputerProcessingValuesComeBackThroughGet()
        Using control As New ComputerProcessingH30Control
            control.SetProcessNo("1234567")
            control.SetMosryo("1234567")
            control.SetUkeno("45")
            Assert.Equal("1234567", control.GetProcessNo())
            ' Seven digits come back with a point before the last three: "1234567" gives
            ' "1234.567".
            Assert.Equal("1234.567", control.GetMosryo())
            ' The number comes back right-aligned to 19 characters: 17 spaces, then "45".
            Assert.Equal("45".PadLeft(19), control.GetUkeno())
        End Using
    End Sub

    <Fact>
    Public Sub InputControlsSplitAndJoinTheirValue()
        Using processNo As New ProcessNoInputControl, kozo As New StructuralFormulaLblControl
            processNo.ProcessNo = "1234567"
            ' Each character goes to its own box, so the third box holds "3"; reading the property
            ' joins them again.
            Assert.Equal("3", Find(processNo, "PROCESSNO_3").Text)
            Assert.Equal("1234567", processNo.ProcessNo)
            kozo.KozoCode = "123456789012345678901234"
            Assert.Equal("4", Find(kozo, "KOZOCODE_24").Text)
            Assert.Equal("123456789012345678901234", kozo.KozoCode)
        End Using
        Using number As New NumberInput With {.IntPartLength = 3, .DecPartLength = 2}
            number.Text = "12"
            ' With 3 integer and 2 decimal digits allowed: on "12" a letter is swallowed and the
            ' point is accepted.
            Assert.True(PressKey(number, "a"c))
            Assert.False(PressKey(number, "."c))
            number.Text = "12.5"
            ' A second point is swallowed, while "3" still fits the one free decimal place.
            Assert.True(PressKey(number, "."c))
            Assert.False(PressKey(number, "3"c))
            ' A full part still takes the point, BackSpace and digits for the other part.
            number.Text = "123"
            Assert.False(PressKey(number, "."c))
            Assert.False(PressKey(number, CChar(vbBack)))
            number.Text = "123.4"
            number.SelectionStart = 5
            ' With the caret at the end of "123.4", the digit goes into the decimal part, which
            ' has room.
            Assert.False(PressKey(number, "5"c))
            number.Text = "12.34"
            number.SelectionStart = 0
            ' With the caret at 0, the digit goes into the two-digit integer part, which still has
            ' room for one more.
            Assert.False(PressKey(number, "1"c))
        End Using
    End Sub

    <Fact>
    Public Sub YotoCodeSetByCodeLeavesFocusWhereItIs()
        Using form As New Form, yoto As New YotoCodeInputControl, other As New TextBox With {.Top = 40}
            form.Controls.AddRange({yoto, other})
            ' The form must be shown before Focus can take effect, so that the check on
            ' other.Focused has meaning.
            form.Show()
            other.Focus()
            yoto.YotoCode1 = "1"
            Assert.True(other.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub RadioButtonCellsFormatOneAndZeroAsChecked()
        ' Without the new-row placeholder, only the two added rows exist.
        Using grid As New DataGridView With {.AllowUserToAddRows = False}
            grid.Columns.Add(New DataGridViewRadioButtonColumn)
            grid.Rows.Add(CObj(1))
            grid.Rows.Add(CObj(0))
            Assert.Equal(True, grid.Rows(0).Cells(0).FormattedValue)
            ' 1 formats as checked and 0 as unchecked.
            Assert.Equal(False, grid.Rows(1).Cells(0).FormattedValue)
        End Using
    End Sub

End Class
