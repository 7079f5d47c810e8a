' Limits what can be typed into the control's many small entry boxes, and moves focus between the
' boxes as they fill or empty. On Load, SetAllEvent walks the control tree and attaches
' text-changed, mouse-down and enter handlers to each TextBox it reaches, while the KeyPress
' filters are wired per group of boxes by Handles clauses. A filter sets the shared keyClickFlg
' when a key lands in a box that already has text, and CODE_TextChanged consumes that flag to skip
' one automatic focus move. In the same way, mouceFlg passes a click from CODE_Enter to
' CODE_MouseDown.
Partial Public Class ComputerProcessingH30Control
    Inherits System.Windows.Forms.UserControl


    ''' <summary>コード設定項目</summary>
    ''' <remarks>
    ''' VB.NET の場合、列挙型の各メンバーに直接値を代入（「=」）できます。
    ''' 省略した場合、「0」から始まるインクリメントされた値が設定されます。
    ''' </remarks>
    Public Enum SETTING_GROUP
        ''' <summary>
        ''' Values run from COMP_PROCESSNO = 0 to COMP_ALL = 17, so inserting a member anywhere but
        ''' the end shifts every later value.
        ''' </summary>
        COMP_PROCESSNO
        COMP_RECORD
        COMP_YOTOCODE
        COMP_YOTOCODE1
        COMP_YOTOCODE2
        COMP_YOTOCODE3
        COMP_YOTOCODE4
        COMP_YOTOCODE5
        COMP_YOTOCODE6
        COMP_MOSRYO
        COMP_ZEN_BUSSITSU
        COMP_ZEN_KAKUNIN
        COMP_ZEN_JISSEKI
        COMP_ZEN_KANKYO_KAKUNIN
        COMP_ZEN_KANKYO_JISSEKI
        COMP_ZEN_UKENO
        COMP_UKENO
        COMP_ALL
    End Enum

    ''' <summary>ZenUkeno1〜19を連結して返す</summary>
    ''' <returns>連結後文字列</returns>
    ''' <remarks></remarks>
    Public Function GetZenUkeno() As String
        ' The nineteen values are joined in order with no separator, so the result's length is the
        ' sum of their lengths; an operand that is Nothing adds nothing under VB's & operator.
        Return String.Empty & Me.ZenUkeno1 & Me.ZenUkeno2 & Me.ZenUkeno3 & Me.ZenUkeno4 & Me.ZenUkeno5 & Me.ZenUkeno6 & Me.ZenUkeno7 & Me.ZenUkeno8 & Me.ZenUkeno9 & Me.ZenUkeno10 & Me.ZenUkeno11 & Me.ZenUkeno12 & Me.ZenUkeno13 & Me.ZenUkeno14 & Me.ZenUkeno15 & Me.ZenUkeno16 & Me.ZenUkeno17 & Me.ZenUkeno18 & Me.ZenUkeno19
    End Function

    ''' <summary>Ukeno1〜19を連結して返す</summary>
    ''' <returns>連結後文字列</returns>
    ''' <remarks></remarks>
    Public Function GetUkeno() As String
        ' Joins Ukeno1 to Ukeno19 in the same way as GetZenUkeno.
        Return String.Empty & Me.Ukeno1 & Me.Ukeno2 & Me.Ukeno3 & Me.Ukeno4 & Me.Ukeno5 & Me.Ukeno6 & Me.Ukeno7 & Me.Ukeno8 & Me.Ukeno9 & Me.Ukeno10 & Me.Ukeno11 & Me.Ukeno12 & Me.Ukeno13 & Me.Ukeno14 & Me.Ukeno15 & Me.Ukeno16 & Me.Ukeno17 & Me.Ukeno18 & Me.Ukeno19
    End Function

    ''' <summary>
    ''' Accepts only the digits 0 to 9 and Backspace; any other key is swallowed by setting
    ''' e.Handled. For an accepted non-Backspace key in a box that already holds text, keyClickFlg
    ''' is set, so the TextChanged that follows keeps focus in place. A digit typed into an empty
    ''' box leaves the flag clear, and CODE_TextChanged advances to the next box.
    ''' </summary>
    Private Sub ZeroToNine_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PROCESSNO_1.KeyPress, PROCESSNO_2.KeyPress, PROCESSNO_3.KeyPress, PROCESSNO_4.KeyPress, PROCESSNO_5.KeyPress, PROCESSNO_6.KeyPress, PROCESSNO_7.KeyPress, YOTOCODE1_1.KeyPress, YOTOCODE1_2.KeyPress, YOTOCODE1_3.KeyPress, ZEN_KAKUNIN_1.KeyPress, ZEN_KAKUNIN_2.KeyPress, ZEN_KAKUNIN_3.KeyPress, ZEN_KAKUNIN_4.KeyPress, ZEN_KAKUNIN_5.KeyPress, ZEN_KAKUNIN_6.KeyPress, ZEN_KAKUNIN_7.KeyPress, ZEN_JISSEKI_1.KeyPress, ZEN_JISSEKI_2.KeyPress, ZEN_JISSEKI_3.KeyPress, ZEN_JISSEKI_4.KeyPress, ZEN_JISSEKI_5.KeyPress, ZEN_JISSEKI_6.KeyPress, ZEN_JISSEKI_7.KeyPress, ZEN_UKENO_1.KeyPress, ZEN_UKENO_2.KeyPress, ZEN_UKENO_3.KeyPress, ZEN_UKENO_4.KeyPress, ZEN_UKENO_5.KeyPress, ZEN_UKENO_6.KeyPress, YOTOCODE2_1.KeyPress, YOTOCODE2_2.KeyPress, YOTOCODE2_3.KeyPress, YOTOCODE3_1.KeyPress, YOTOCODE3_2.KeyPress, YOTOCODE3_3.KeyPress, YOTOCODE4_1.KeyPress, YOTOCODE4_2.KeyPress, YOTOCODE4_3.KeyPress, YOTOCODE5_1.KeyPress, YOTOCODE5_2.KeyPress, YOTOCODE5_3.KeyPress, YOTOCODE6_1.KeyPress, YOTOCODE6_2.KeyPress, YOTOCODE6_3.KeyPress, ZEN_KANKYO_KAKUNIN_1.KeyPress, ZEN_KANKYO_KAKUNIN_2.KeyPress, ZEN_KANKYO_KAKUNIN_3.KeyPress, ZEN_KANKYO_KAKUNIN_4.KeyPress, ZEN_KANKYO_KAKUNIN_5.KeyPress, ZEN_KANKYO_KAKUNIN_6.KeyPress, ZEN_KANKYO_KAKUNIN_7.KeyPress, ZEN_KANKYO_JISSEKI_1.KeyPress, ZEN_KANKYO_JISSEKI_2.KeyPress, ZEN_KANKYO_JISSEKI_3.KeyPress, ZEN_KANKYO_JISSEKI_4.KeyPress, ZEN_KANKYO_JISSEKI_5.KeyPress, ZEN_KANKYO_JISSEKI_6.KeyPress, ZEN_KANKYO_JISSEKI_7.KeyPress, ZEN_UKENO_7.KeyPress, ZEN_UKENO_8.KeyPress, ZEN_UKENO_9.KeyPress, ZEN_UKENO_10.KeyPress, ZEN_UKENO_11.KeyPress, ZEN_UKENO_12.KeyPress, ZEN_UKENO_13.KeyPress, ZEN_UKENO_14.KeyPress, ZEN_UKENO_15.KeyPress, ZEN_UKENO_16.KeyPress, ZEN_UKENO_17.KeyPress, ZEN_UKENO_18.KeyPress, ZEN_UKENO_19.KeyPress, UKENO_1.KeyPress, UKENO_2.KeyPress, UKENO_3.KeyPress, UKENO_4.KeyPress, UKENO_5.KeyPress, UKENO_6.KeyPress, UKENO_7.KeyPress, UKENO_8.KeyPress, UKENO_9.KeyPress, UKENO_10.KeyPress, UKENO_11.KeyPress, UKENO_12.KeyPress, UKENO_13.KeyPress, UKENO_14.KeyPress, UKENO_15.KeyPress, UKENO_16.KeyPress, UKENO_17.KeyPress, UKENO_18.KeyPress, UKENO_19.KeyPress
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            e.Handled = True
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            keyClickFlg = True
        End If
    End Sub

    ''' <summary>
    ''' Same as ZeroToNine_KeyPress except that 0 is refused too; it has no Handles clause, so it
    ''' filters only boxes it is added to with AddHandler.
    ''' </summary>
    Private Sub OneToNine_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "1"c OrElse "9"c < e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            e.Handled = True
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            keyClickFlg = True
        End If
    End Sub


    ''' <summary>
    ''' Lets through only 1, 2 and Backspace, then applies the same flag rule as the digit filters.
    ''' </summary>
    Private Sub OneOrTwo(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MATERIAL.KeyPress, POLYMER.KeyPress, PRINCIPAL.KeyPress, ZEN_KAKUNIN.KeyPress
        If Not (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) OrElse e.KeyChar = "1"c OrElse e.KeyChar = "2"c) Then
            e.Handled = True
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            keyClickFlg = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through only +, - and Backspace, with the same flag rule.
    ''' </summary>
    Private Sub PlusOrMinus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZEN_KAKUNIN_T.KeyPress, ZEN_JISSEKI_T.KeyPress, ZEN_KANKYO_KAKUNIN_T.KeyPress, ZEN_KANKYO_JISSEKI_T.KeyPress
        If Not (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) OrElse e.KeyChar = "+"c OrElse e.KeyChar = "-"c) Then
            e.Handled = True
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            keyClickFlg = True
        End If
    End Sub


    ''' <summary>
    ''' A pending keyClickFlg is cleared and the handler returns, so exactly one text change is
    ''' skipped per flagged key. Otherwise, a box that now has text moves focus forward to the next
    ''' tab stop, and a box that was emptied, for example by Backspace, moves focus back; nested
    ''' containers are searched and the search wraps.
    ''' </summary>
    Private Sub CODE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If keyClickFlg = True Then
            keyClickFlg = False
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Else
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Only the first press after a click-entry reselects the whole text and clears the flag, so
    ''' later clicks in the same box place the caret normally.
    ''' </summary>
    Private Sub CODE_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.mouceFlg = True Then
            CType(sender, System.Windows.Forms.TextBox).SelectAll()
            Me.mouceFlg = False
        End If
    End Sub

    Private Sub CODE_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(sender, System.Windows.Forms.TextBox).SelectAll()

        ' A mouse button held while focus arrives marks an entry by click rather than by Tab or
        ' code, so CODE_MouseDown reselects once.
        If System.Windows.Forms.Control.MouseButtons <> System.Windows.Forms.MouseButtons.None Then
            Me.mouceFlg = True
        End If
    End Sub


    ''' <summary>
    ''' すべてのコントロールにイベントをセット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComputerProcessingH30Control_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Calling SetAllEvent a second time would attach every handler again, so each would run
        ' twice per event.
        Me.SetAllEvent(Me)
    End Sub
    ''' <summary>
    ''' 再起呼び出し
    ''' </summary>
    ''' <param name="ctrl">対象コンテナー</param>
    ''' <remarks></remarks>
    Private Sub SetAllEvent(ByVal ctrl As Control)
        If ctrl.HasChildren = True Then
            ' Only TextBox children get handlers, and only Panel children (including types derived
            ' from Panel) are searched further, so a TextBox inside another container, such as a
            ' GroupBox, gets none of these handlers.
            For Each childCtrl As Control In ctrl.Controls
                If TypeOf childCtrl Is TextBox Then
                    '100行以上なのでCreate_Eventsは使用せず直接追記
                    AddHandler childCtrl.TextChanged, AddressOf CODE_TextChanged
                    AddHandler childCtrl.MouseDown, AddressOf CODE_MouseDown
                    AddHandler childCtrl.Enter, AddressOf CODE_Enter
                End If

                If TypeOf childCtrl Is Panel Then
                    Me.SetAllEvent(childCtrl)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' 文字列を桁数に合わせ、自動調整します
    ''' </summary>
    ''' <param name="target">対象の文字列</param>
    ''' <param name="len">桁数</param>
    ''' <param name="isLeft">True:左寄せ False:右寄せ</param>
    ''' <param name="padChar">任意の詰め文字(デフォルトは半角スペース)</param>
    ''' <returns>変換後文字列</returns>
    ''' <remarks></remarks>
    Private Function GetStringByLength(ByVal target As String, ByVal len As Integer, ByVal isLeft As Boolean, Optional ByVal padChar As Char = " "c) As String
        Dim retValue As String

        ' An empty target or a zero width skips alignment: an empty target becomes len pad
        ' characters, and len = 0 returns the target unchanged. A negative len throws in
        ' Substring, and a Nothing target throws on .Length.
        If target.Length = 0 OrElse len = 0 Then
            Return target.PadLeft(len, padChar)
        Else
            If isLeft = True Then
                '左寄せ
                If target.Length < len Then
                    retValue = target.PadRight(len, padChar)
                ElseIf target.Length > len Then
                    ' Left alignment keeps the leading characters: ("12345", 3, True) gives "123".
                    retValue = target.Substring(0, len)
                Else
                    retValue = target
                End If
            Else
                '右寄せ
                If target.Length < len Then
                    ' ("7", 3, False, "0"c) gives "007".
                    retValue = target.PadLeft(len, padChar)
                ElseIf target.Length > len Then
                    ' Right alignment keeps the trailing characters: ("12345", 3, False) gives
                    ' "345".
                    retValue = target.Substring(target.Length - len, len)
                Else
                    retValue = target
                End If
            End If
        End If

        Return retValue
    End Function

End Class
