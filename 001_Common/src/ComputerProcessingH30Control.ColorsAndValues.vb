' Moves fixed-width code strings into and out of the control's one-character properties, and
' highlights groups of its text boxes. Each setter fits its input to a fixed width through
' GetStringByLength and hands one character to each numbered property. Each getter joins those
' properties back together in order. The shared flag _teiseisanMode switches the Mosryo and Zen
' analysis layouts from seven characters to eight, with a leading sign character, so a value must
' be written and read in the same mode. SetColorGroup maps a SETTING_GROUP value to its text
' boxes, recursing for composite groups, and SetColorItem paints each box.
Partial Public Class ComputerProcessingH30Control
    Inherits UserControl

#Region "設定グループ"
    ''' <summary>
    ''' 設定するコントロール名を指定します。
    ''' </summary>
    ''' <param name="groupName">コントロール名(SETTING_GROUP)</param>
    ''' <param name="setColor">変更する色。指定しない場合、Highlightしき</param>
    Public Sub SetColorGroup(ByVal groupName As SETTING_GROUP, Optional setColor As System.Drawing.Color = Nothing)
        ' Nothing for a Color is Color.Empty, so leaving out setColor and passing Color.Empty both
        ' fall back to HighlightColor; this method cannot paint a group with Color.Empty.
        If setColor = Nothing Then
            setColor = HighlightColor
        End If

        ' Each case lists the boxes of one group; a group value without a case here changes
        ' nothing.
        Select Case groupName
            Case SETTING_GROUP.COMP_PROCESSNO
                Call SetColorItem(PROCESSNO_1, setColor)
                Call SetColorItem(PROCESSNO_2, setColor)
                Call SetColorItem(PROCESSNO_3, setColor)
                Call SetColorItem(PROCESSNO_4, setColor)
                Call SetColorItem(PROCESSNO_5, setColor)
                Call SetColorItem(PROCESSNO_6, setColor)
                Call SetColorItem(PROCESSNO_7, setColor)
            Case SETTING_GROUP.COMP_RECORD
                Call SetColorItem(POLYMER, setColor)
                Call SetColorItem(PRINCIPAL, setColor)
                Call SetColorItem(MATERIAL, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE
                ' COMP_YOTOCODE is a composite group: it recurses into the six sub-groups of three
                ' boxes each, so eighteen boxes change.
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE1, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE2, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE3, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE4, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE5, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE6, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE1
                Call SetColorItem(YOTOCODE1_1, setColor)
                Call SetColorItem(YOTOCODE1_2, setColor)
                Call SetColorItem(YOTOCODE1_3, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE2
                Call SetColorItem(YOTOCODE2_1, setColor)
                Call SetColorItem(YOTOCODE2_2, setColor)
                Call SetColorItem(YOTOCODE2_3, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE3
                Call SetColorItem(YOTOCODE3_1, setColor)
                Call SetColorItem(YOTOCODE3_2, setColor)
                Call SetColorItem(YOTOCODE3_3, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE4
                Call SetColorItem(YOTOCODE4_1, setColor)
                Call SetColorItem(YOTOCODE4_2, setColor)
                Call SetColorItem(YOTOCODE4_3, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE5
                Call SetColorItem(YOTOCODE5_1, setColor)
                Call SetColorItem(YOTOCODE5_2, setColor)
                Call SetColorItem(YOTOCODE5_3, setColor)
            Case SETTING_GROUP.COMP_YOTOCODE6
                Call SetColorItem(YOTOCODE6_1, setColor)
                Call SetColorItem(YOTOCODE6_2, setColor)
                Call SetColorItem(YOTOCODE6_3, setColor)
            Case SETTING_GROUP.COMP_MOSRYO
                ' Coloring does not check _teiseisanMode, so the T box is painted in both layouts.
                Call SetColorItem(MOSRYO_T, setColor)
                Call SetColorItem(MOSRYO_1, setColor)
                Call SetColorItem(MOSRYO_2, setColor)
                Call SetColorItem(MOSRYO_3, setColor)
                Call SetColorItem(MOSRYO_4, setColor)
                Call SetColorItem(MOSRYO_5, setColor)
                Call SetColorItem(MOSRYO_6, setColor)
                Call SetColorItem(MOSRYO_7, setColor)
            Case SETTING_GROUP.COMP_ZEN_BUSSITSU
                ' COMP_ZEN_BUSSITSU paints only the single ZEN_KAKUNIN box, separate from the T
                ' and numbered boxes handled by COMP_ZEN_KAKUNIN below.
                Call SetColorItem(ZEN_KAKUNIN, setColor)
            Case SETTING_GROUP.COMP_ZEN_KAKUNIN
                Call SetColorItem(ZEN_KAKUNIN_T, setColor)
                Call SetColorItem(ZEN_KAKUNIN_1, setColor)
                Call SetColorItem(ZEN_KAKUNIN_2, setColor)
                Call SetColorItem(ZEN_KAKUNIN_3, setColor)
                Call SetColorItem(ZEN_KAKUNIN_4, setColor)
                Call SetColorItem(ZEN_KAKUNIN_5, setColor)
                Call SetColorItem(ZEN_KAKUNIN_6, setColor)
                Call SetColorItem(ZEN_KAKUNIN_7, setColor)
            Case SETTING_GROUP.COMP_ZEN_JISSEKI
                Call SetColorItem(ZEN_JISSEKI_T, setColor)
                Call SetColorItem(ZEN_JISSEKI_1, setColor)
                Call SetColorItem(ZEN_JISSEKI_2, setColor)
                Call SetColorItem(ZEN_JISSEKI_3, setColor)
                Call SetColorItem(ZEN_JISSEKI_4, setColor)
                Call SetColorItem(ZEN_JISSEKI_5, setColor)
                Call SetColorItem(ZEN_JISSEKI_6, setColor)
                Call SetColorItem(ZEN_JISSEKI_7, setColor)
            Case SETTING_GROUP.COMP_ZEN_KANKYO_KAKUNIN
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_T, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_1, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_2, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_3, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_4, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_5, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_6, setColor)
                Call SetColorItem(ZEN_KANKYO_KAKUNIN_7, setColor)
            Case SETTING_GROUP.COMP_ZEN_KANKYO_JISSEKI
                Call SetColorItem(ZEN_KANKYO_JISSEKI_T, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_1, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_2, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_3, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_4, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_5, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_6, setColor)
                Call SetColorItem(ZEN_KANKYO_JISSEKI_7, setColor)
            Case SETTING_GROUP.COMP_ZEN_UKENO
                Call SetColorItem(ZEN_UKENO_1, setColor)
                Call SetColorItem(ZEN_UKENO_2, setColor)
                Call SetColorItem(ZEN_UKENO_3, setColor)
                Call SetColorItem(ZEN_UKENO_4, setColor)
                Call SetColorItem(ZEN_UKENO_5, setColor)
                Call SetColorItem(ZEN_UKENO_6, setColor)
                Call SetColorItem(ZEN_UKENO_7, setColor)
                Call SetColorItem(ZEN_UKENO_8, setColor)
                Call SetColorItem(ZEN_UKENO_9, setColor)
                Call SetColorItem(ZEN_UKENO_10, setColor)
                Call SetColorItem(ZEN_UKENO_11, setColor)
                Call SetColorItem(ZEN_UKENO_12, setColor)
                Call SetColorItem(ZEN_UKENO_13, setColor)
                Call SetColorItem(ZEN_UKENO_14, setColor)
                Call SetColorItem(ZEN_UKENO_15, setColor)
                Call SetColorItem(ZEN_UKENO_16, setColor)
                Call SetColorItem(ZEN_UKENO_17, setColor)
                Call SetColorItem(ZEN_UKENO_18, setColor)
                Call SetColorItem(ZEN_UKENO_19, setColor)
            Case SETTING_GROUP.COMP_UKENO
                Call SetColorItem(UKENO_1, setColor)
                Call SetColorItem(UKENO_2, setColor)
                Call SetColorItem(UKENO_3, setColor)
                Call SetColorItem(UKENO_4, setColor)
                Call SetColorItem(UKENO_5, setColor)
                Call SetColorItem(UKENO_6, setColor)
                Call SetColorItem(UKENO_7, setColor)
                Call SetColorItem(UKENO_8, setColor)
                Call SetColorItem(UKENO_9, setColor)
                Call SetColorItem(UKENO_10, setColor)
                Call SetColorItem(UKENO_11, setColor)
                Call SetColorItem(UKENO_12, setColor)
                Call SetColorItem(UKENO_13, setColor)
                Call SetColorItem(UKENO_14, setColor)
                Call SetColorItem(UKENO_15, setColor)
                Call SetColorItem(UKENO_16, setColor)
                Call SetColorItem(UKENO_17, setColor)
                Call SetColorItem(UKENO_18, setColor)
                Call SetColorItem(UKENO_19, setColor)
            Case SETTING_GROUP.COMP_ALL
                ' COMP_ALL recurses into every other case of this Select and reaches the YOTOCODE
                ' sub-groups through COMP_YOTOCODE. A new group case must also be added here if
                ' the full highlight should include it.
                Call SetColorGroup(SETTING_GROUP.COMP_PROCESSNO, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_RECORD, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_YOTOCODE, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_MOSRYO, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_BUSSITSU, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_KAKUNIN, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_JISSEKI, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_KANKYO_KAKUNIN, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_KANKYO_JISSEKI, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_ZEN_UKENO, setColor)
                Call SetColorGroup(SETTING_GROUP.COMP_UKENO, setColor)
        End Select
    End Sub

    ''' <summary>
    ''' コントロールの色を変えます。
    ''' </summary>
    ''' <param name="ctrl">Highlightをするコントロール名</param>
    ''' <param name="setColor">変更する色</param>
    Public Sub SetColorItem(ByRef ctrl As TextBox, ByVal setColor As System.Drawing.Color)
        ' Only BackColor changes and the text is left alone, so removing a highlight means calling
        ' again with the normal background color.
        ctrl.BackColor = setColor
    End Sub
#End Region

#Region "SetTEBAN"
    ''' <summary>
    ''' Each record field is one character wide; SetPrincipal and SetMaterial below use the same
    ''' width, flag and space pad.
    ''' </summary>
    Public Sub SetPolymer(ByVal value As String)
        Me.RecordPolymer = GetStringByLength(value, 1, True, " "c)
    End Sub

    Public Sub SetPrincipal(ByVal value As String)
        Me.RecordPrincipal = GetStringByLength(value, 1, True, " "c)
    End Sub

    Public Sub SetMaterial(ByVal value As String)
        Me.RecordMaterial = GetStringByLength(value, 1, True, " "c)
    End Sub
#End Region

#Region "SET工程コード"
    Public Sub SetProcessNo(ByVal value As String)
        ' The seven Substring calls below need setValue to have at least seven characters, so they
        ' rely on GetStringByLength returning the requested width.
        Dim setValue As String = GetStringByLength(value, 7, True, " "c)

        ' Characters are copied untrimmed from left to right, so a space stays a space in its
        ' ProcessNo property, unlike the trimmed Mosryo digits.
        Me.ProcessNo1 = setValue.Substring(0, 1)
        Me.ProcessNo2 = setValue.Substring(1, 1)
        Me.ProcessNo3 = setValue.Substring(2, 1)
        Me.ProcessNo4 = setValue.Substring(3, 1)
        Me.ProcessNo5 = setValue.Substring(4, 1)
        Me.ProcessNo6 = setValue.Substring(5, 1)
        Me.ProcessNo7 = setValue.Substring(6, 1)
    End Sub

#End Region

#Region "SET要當コード"

    Public Sub SetYotoCode(ByVal list As List(Of String))
        ' All six slots are always visited. Entries past the sixth are ignored, and slots with no
        ' entry get an empty string, which blanks them and clears any old code. list must not be
        ' Nothing, because Count is read.
        For i As Integer = 0 To 5
            If i < list.Count Then
                Call SetYotoCode(i, list(i))
            Else
                Call SetYotoCode(i, String.Empty)
            End If
        Next
    End Sub

    Public Sub SetYotoCode(ByVal index As Integer, ByVal value As String)
        Dim putValue As String = String.Empty

        ' An empty string or Nothing becomes three spaces directly and skips GetStringByLength, so
        ' a blank slot never gets the zero pad character.
        If String.IsNullOrEmpty(value) Then
            putValue = Space(3)
        Else
            ' A non-empty code is fitted to three characters with False and a zero pad; the
            ' Substring calls below need three characters back.
            putValue = GetStringByLength(value, 3, False, "0"c)
        End If

        ' An index from 0 to 5 selects the slot; any other index builds putValue and then assigns
        ' nothing.
        Select Case index
            Case 0
                Me.YotoCode_1_1 = putValue.Substring(0, 1)
                Me.YotoCode_1_2 = putValue.Substring(1, 1)
                Me.YotoCode_1_3 = putValue.Substring(2, 1)
            Case 1
                Me.YotoCode_2_1 = putValue.Substring(0, 1)
                Me.YotoCode_2_2 = putValue.Substring(1, 1)
                Me.YotoCode_2_3 = putValue.Substring(2, 1)
            Case 2
                Me.YotoCode_3_1 = putValue.Substring(0, 1)
                Me.YotoCode_3_2 = putValue.Substring(1, 1)
                Me.YotoCode_3_3 = putValue.Substring(2, 1)
            Case 3
                Me.YotoCode_4_1 = putValue.Substring(0, 1)
                Me.YotoCode_4_2 = putValue.Substring(1, 1)
                Me.YotoCode_4_3 = putValue.Substring(2, 1)
            Case 4
                Me.YotoCode_5_1 = putValue.Substring(0, 1)
                Me.YotoCode_5_2 = putValue.Substring(1, 1)
                Me.YotoCode_5_3 = putValue.Substring(2, 1)
            Case 5
                Me.YotoCode_6_1 = putValue.Substring(0, 1)
                Me.YotoCode_6_2 = putValue.Substring(1, 1)
                Me.YotoCode_6_3 = putValue.Substring(2, 1)
        End Select
    End Sub
#End Region

#Region "SET模擬量"
    Public Sub SetMosryo(ByVal value As String)
        Dim putValue As String = String.Empty
        Dim start As Integer = 0

        ' Outside _teiseisanMode the value has seven digit positions. In that mode it has eight,
        ' and the first is the sign stored in MosryoT.
        If Not _teiseisanMode Then
            putValue = GetStringByLength(value, 7, False, " "c)
            start = 0
        Else
            putValue = GetStringByLength(value, 8, False, " "c)

            '定当は頭に符号が入る
            Me.MosryoT = putValue.Substring(0, 1).Trim
            ' Shifting start by one lets the same seven assignments serve both layouts. For
            ' example, with putValue "-1234567", MosryoT becomes "-" and Mosryo1 to Mosryo7 read
            ' "1" to "7" from positions 1 to 7.
            start = 1
        End If

        ' Each character is trimmed, so a space becomes an empty string. If putValue is "  12345"
        ' outside the mode, Mosryo1 and Mosryo2 become empty and Mosryo3 to Mosryo7 get "1" to
        ' "5".
        Me.Mosryo1 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo2 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo3 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo4 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo5 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo6 = putValue.Substring(start, 1).Trim
        start += 1
        Me.Mosryo7 = putValue.Substring(start, 1).Trim
    End Sub

#End Region

#Region "SET前処理分析"

    Public Sub SetZenKajisseki(ByVal value As String)
        ' Writes the single-character ZenKakunin property, not the numbered ZenKakunin_ properties
        ' that SetZenKakunin fills.
        Me.ZenKakunin = GetStringByLength(value, 1, True, " "c)
    End Sub

    Public Sub SetZenKakunin(ByVal value As String)
        Dim putValue As String = String.Empty
        Dim start As Integer = 0

        ' Uses the same seven-or-eight layout as SetMosryo: in _teiseisanMode the first character
        ' goes to ZenKakunin_T and digit reading starts at position 1.
        If Not _teiseisanMode Then
            putValue = GetStringByLength(value, 7, False, " "c)
            start = 0
        Else
            putValue = GetStringByLength(value, 8, False, " "c)

            '定当は頭に符号が入る
            Me.ZenKakunin_T = putValue.Substring(0, 1).Trim
            start = 1
        End If

        ' Trimming works as in SetMosryo, so blank positions become empty strings and
        ' GetZenKakunin later joins them into a shorter string.
        Me.ZenKakunin_1 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_2 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_3 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_4 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_5 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_6 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKakunin_7 = putValue.Substring(start, 1).Trim
    End Sub

    Public Sub SetZenJisseki(ByVal value As String)
        Dim putValue As String = String.Empty
        Dim start As Integer = 0

        ' Uses the same mode switch as SetMosryo; the sign position feeds ZenJisseki_T only in
        ' _teiseisanMode.
        If Not _teiseisanMode Then
            putValue = GetStringByLength(value, 7, False, " "c)
            start = 0
        Else
            putValue = GetStringByLength(value, 8, False, " "c)

            '定当は頭に符号が入る
            Me.ZenJisseki_T = putValue.Substring(0, 1).Trim
            start = 1
        End If

        Me.ZenJisseki_1 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_2 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_3 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_4 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_5 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_6 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenJisseki_7 = putValue.Substring(start, 1).Trim
    End Sub

    Public Sub SetZenKankyoKakunin(ByVal value As String)
        Dim putValue As String = String.Empty
        Dim start As Integer = 0

        ' Uses the same mode switch as SetMosryo; the sign position feeds ZenKankyoKakunin_T only
        ' in _teiseisanMode.
        If Not _teiseisanMode Then
            putValue = GetStringByLength(value, 7, False, " "c)
            start = 0
        Else
            putValue = GetStringByLength(value, 8, False, " "c)

            '定当は頭に符号が入る
            Me.ZenKankyoKakunin_T = putValue.Substring(0, 1).Trim
            start = 1
        End If

        Me.ZenKankyoKakunin_1 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_2 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_3 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_4 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_5 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_6 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoKakunin_7 = putValue.Substring(start, 1).Trim
    End Sub

    Public Sub SetZenKankyoJisseki(ByVal value As String)
        Dim putValue As String = String.Empty
        Dim start As Integer = 0

        ' Uses the same mode switch as SetMosryo; the sign position feeds ZenKankyoJisseki_T only
        ' in _teiseisanMode.
        If Not _teiseisanMode Then
            putValue = GetStringByLength(value, 7, False, " "c)
            start = 0
        Else
            putValue = GetStringByLength(value, 8, False, " "c)

            '定当は頭に符号が入る
            Me.ZenKankyoJisseki_T = putValue.Substring(0, 1).Trim
            start = 1
        End If

        Me.ZenKankyoJisseki_1 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_2 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_3 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_4 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_5 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_6 = putValue.Substring(start, 1).Trim
        start += 1
        Me.ZenKankyoJisseki_7 = putValue.Substring(start, 1).Trim
    End Sub

#End Region

#Region "SET前工程の受残"

    Public Sub SetZenUkeno(ByVal value As String)
        ' PadLeft(19) right-aligns short input before GetStringByLength, so "123" becomes sixteen
        ' spaces followed by "123" and its digits move toward ZenUkeno17 to ZenUkeno19. value must
        ' not be Nothing, because PadLeft is called on it directly. PadLeft never shortens a
        ' string, so longer input is left to GetStringByLength.
        Dim setValue As String = GetStringByLength(value.PadLeft(19), 19, False, " "c)

        ' No trimming here, so the leading pad spaces are stored as " " in the properties.
        Me.ZenUkeno1 = setValue.Substring(0, 1)
        Me.ZenUkeno2 = setValue.Substring(1, 1)
        Me.ZenUkeno3 = setValue.Substring(2, 1)
        Me.ZenUkeno4 = setValue.Substring(3, 1)
        Me.ZenUkeno5 = setValue.Substring(4, 1)
        Me.ZenUkeno6 = setValue.Substring(5, 1)
        Me.ZenUkeno7 = setValue.Substring(6, 1)
        Me.ZenUkeno8 = setValue.Substring(7, 1)
        Me.ZenUkeno9 = setValue.Substring(8, 1)
        Me.ZenUkeno10 = setValue.Substring(9, 1)
        Me.ZenUkeno11 = setValue.Substring(10, 1)
        Me.ZenUkeno12 = setValue.Substring(11, 1)
        Me.ZenUkeno13 = setValue.Substring(12, 1)
        Me.ZenUkeno14 = setValue.Substring(13, 1)
        Me.ZenUkeno15 = setValue.Substring(14, 1)
        Me.ZenUkeno16 = setValue.Substring(15, 1)
        Me.ZenUkeno17 = setValue.Substring(16, 1)
        Me.ZenUkeno18 = setValue.Substring(17, 1)
        Me.ZenUkeno19 = setValue.Substring(18, 1)

    End Sub
#End Region

#Region "SET受残"

    Public Sub SetUkeno(ByVal value As String)
        ' Uses the same right-aligned nineteen-position split as SetZenUkeno, but into the Ukeno
        ' properties.
        Dim setValue As String = GetStringByLength(value.PadLeft(19), 19, False, " "c)

        Me.Ukeno1 = setValue.Substring(0, 1)
        Me.Ukeno2 = setValue.Substring(1, 1)
        Me.Ukeno3 = setValue.Substring(2, 1)
        Me.Ukeno4 = setValue.Substring(3, 1)
        Me.Ukeno5 = setValue.Substring(4, 1)
        Me.Ukeno6 = setValue.Substring(5, 1)
        Me.Ukeno7 = setValue.Substring(6, 1)
        Me.Ukeno8 = setValue.Substring(7, 1)
        Me.Ukeno9 = setValue.Substring(8, 1)
        Me.Ukeno10 = setValue.Substring(9, 1)
        Me.Ukeno11 = setValue.Substring(10, 1)
        Me.Ukeno12 = setValue.Substring(11, 1)
        Me.Ukeno13 = setValue.Substring(12, 1)
        Me.Ukeno14 = setValue.Substring(13, 1)
        Me.Ukeno15 = setValue.Substring(14, 1)
        Me.Ukeno16 = setValue.Substring(15, 1)
        Me.Ukeno17 = setValue.Substring(16, 1)
        Me.Ukeno18 = setValue.Substring(17, 1)
        Me.Ukeno19 = setValue.Substring(18, 1)
    End Sub

#End Region

#Region "工程コード"
    Public Function GetProcessNo() As String
        Dim value As String = ""

        ' The properties are joined in ProcessNo1 to ProcessNo7 order, the same order SetProcessNo
        ' splits them. Nothing trims or pads here, so the length of the result is the sum of the
        ' property lengths.
        value &= Me.ProcessNo1
        value &= Me.ProcessNo2
        value &= Me.ProcessNo3
        value &= Me.ProcessNo4
        value &= Me.ProcessNo5
        value &= Me.ProcessNo6
        value &= Me.ProcessNo7

        Return value
    End Function

#End Region

#Region "要當コード"

    Public Function GetYotoCode() As List(Of String)
        Dim value As New List(Of String)

        For i As Integer = 0 To 5
            Dim putValue As String = GetYotoCode(i)

            ' Slots that are empty or only spaces are skipped, which compacts the list. With codes
            ' only in slots 0 and 2, the result has two entries, and passing it back to
            ' SetYotoCode(list) would place the slot 2 code in slot 1.
            If Not String.IsNullOrWhiteSpace(putValue) Then
                value.Add(putValue)
            End If
        Next

        Return value
    End Function

    Public Function GetYotoCode(ByVal index As Integer) As String
        Dim value As String = String.Empty

        ' An index outside 0 to 5 returns an empty string.
        Select Case index
            Case 0
                value &= Me.YotoCode_1_1
                value &= Me.YotoCode_1_2
                value &= Me.YotoCode_1_3
            Case 1
                value &= Me.YotoCode_2_1
                value &= Me.YotoCode_2_2
                value &= Me.YotoCode_2_3
            Case 2
                value &= Me.YotoCode_3_1
                value &= Me.YotoCode_3_2
                value &= Me.YotoCode_3_3
            Case 3
                value &= Me.YotoCode_4_1
                value &= Me.YotoCode_4_2
                value &= Me.YotoCode_4_3
            Case 4
                value &= Me.YotoCode_5_1
                value &= Me.YotoCode_5_2
                value &= Me.YotoCode_5_3
            Case 5
                value &= Me.YotoCode_6_1
                value &= Me.YotoCode_6_2
                value &= Me.YotoCode_6_3
        End Select

        Return value
    End Function
#End Region

#Region "模擬量"

    Public Function GetMosryo() As String
        Dim value As String = String.Empty

        ' The sign is added in front only in _teiseisanMode, matching SetMosryo's eight-character
        ' layout.
        If _teiseisanMode Then
            value &= Me.MosryoT
        End If

        value &= Me.Mosryo1
        value &= Me.Mosryo2
        value &= Me.Mosryo3
        value &= Me.Mosryo4
        ' MosryoDod is placed between the fourth and fifth digits. SetMosryo never writes it, so
        ' the result has one more position than SetMosryo reads, filled with whatever MosryoDod
        ' currently holds.
        value &= Me.MosryoDod
        value &= Me.Mosryo5
        value &= Me.Mosryo6
        value &= Me.Mosryo7

        Return value
    End Function

#End Region

#Region "前処理分析:速結"

    Public Function GetZenKakunin() As String
        Dim value As String = String.Empty

        ' ZenKakunin_T is added in front only in _teiseisanMode, matching SetZenKakunin.
        If _teiseisanMode Then
            value &= Me.ZenKakunin_T
        End If

        value &= Me.ZenKakunin_1
        value &= Me.ZenKakunin_2
        value &= Me.ZenKakunin_3
        value &= Me.ZenKakunin_4
        ' ZenKakunin_Dod sits between the fourth and fifth digits and is never written by
        ' SetZenKakunin.
        value &= Me.ZenKakunin_Dod
        value &= Me.ZenKakunin_5
        value &= Me.ZenKakunin_6
        value &= Me.ZenKakunin_7

        Return value
    End Function
#End Region

#Region "前処理分析:実結"

    Public Function GetZenJisseki() As String
        Dim value As String = String.Empty

        ' ZenJisseki_T is added in front only in _teiseisanMode, matching SetZenJisseki.
        If _teiseisanMode Then
            value &= Me.ZenJisseki_T
        End If

        value &= Me.ZenJisseki_1
        value &= Me.ZenJisseki_2
        value &= Me.ZenJisseki_3
        value &= Me.ZenJisseki_4
        ' ZenJisseki_Dod sits between the fourth and fifth digits and is never written by
        ' SetZenJisseki.
        value &= Me.ZenJisseki_Dod
        value &= Me.ZenJisseki_5
        value &= Me.ZenJisseki_6
        value &= Me.ZenJisseki_7

        Return value
    End Function
#End Region

#Region "前処理分析:環境測定（速結）"

    Public Function GetZenKankyoKakunin() As String
        Dim value As String = String.Empty

        ' ZenKankyoKakunin_T is added in front only in _teiseisanMode, matching
        ' SetZenKankyoKakunin.
        If _teiseisanMode Then
            value &= Me.ZenKankyoKakunin_T
        End If

        value &= Me.ZenKankyoKakunin_1
        value &= Me.ZenKankyoKakunin_2
        value &= Me.ZenKankyoKakunin_3
        value &= Me.ZenKankyoKakunin_4
        ' ZenKankyoKakunin_Dod sits between the fourth and fifth digits and is never written by
        ' SetZenKankyoKakunin.
        value &= Me.ZenKankyoKakunin_Dod
        value &= Me.ZenKankyoKakunin_5
        value &= Me.ZenKankyoKakunin_6
        value &= Me.ZenKankyoKakunin_7

        Return value
    End Function
#End Region

#Region "前処理分析:環境測定（実結）"

    Public Function GetZenKankyoJisseki() As String
        Dim value As String = String.Empty

        ' ZenKankyoJisseki_T is added in front only in _teiseisanMode, matching
        ' SetZenKankyoJisseki.
        If _teiseisanMode Then
            value &= Me.ZenKankyoJisseki_T
        End If

        value &= Me.ZenKankyoJisseki_1
        value &= Me.ZenKankyoJisseki_2
        value &= Me.ZenKankyoJisseki_3
        value &= Me.ZenKankyoJisseki_4
        ' ZenKankyoJisseki_Dod sits between the fourth and fifth digits and is never written by
        ' SetZenKankyoJisseki.
        value &= Me.ZenKankyoJisseki_Dod
        value &= Me.ZenKankyoJisseki_5
        value &= Me.ZenKankyoJisseki_6
        value &= Me.ZenKankyoJisseki_7

        Return value
    End Function
#End Region

End Class
