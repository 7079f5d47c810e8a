''' <summary>
''' Holds a process number spread over seven text boxes, one character each, and moves focus between
''' them as they fill and empty. ProcessNo1 to ProcessNo7 read and write one box each, ProcessNo
''' joins or splits all seven, and AllReadOnly locks them. Entering or clicking a box selects its
''' text. PROCESSNO_KeyPress sets keyClickFlg when a key overwrites that selection, and
''' CODE_TextChanged consumes the flag to keep focus; otherwise it steps to the next or previous
''' control.
''' </summary>
Public Class ProcessNoInputControl

    ''' <summary>マウスクリックフラグ変数（クリック時のEnterイベントからの処理を吸収）</summary>
    Private mouceFlg As Boolean = False
    ''' <summary>
    ''' キー入力フラグ変数（キー入力時のTextChengeイベントからの処理を吸収）
    ''' KeyPressイベントのe.Handled=Trueは効かない。
    ''' </summary>
    Private keyClickFlg As Boolean = False

    ''' <summary>
    ''' 工程Noテキストの読み取り専用設定
    ''' </summary>
    Public WriteOnly Property AllReadOnly As Boolean
        Set(value As Boolean)
            ' TabStop is switched off together with ReadOnly, so Tab skips locked boxes, while
            ' code can still set their Text.
            Me.PROCESSNO_1.ReadOnly = value
            Me.PROCESSNO_2.ReadOnly = value
            Me.PROCESSNO_3.ReadOnly = value
            Me.PROCESSNO_4.ReadOnly = value
            Me.PROCESSNO_5.ReadOnly = value
            Me.PROCESSNO_6.ReadOnly = value
            Me.PROCESSNO_7.ReadOnly = value

            Me.PROCESSNO_1.TabStop = Not value
            Me.PROCESSNO_2.TabStop = Not value
            Me.PROCESSNO_3.TabStop = Not value
            Me.PROCESSNO_4.TabStop = Not value
            Me.PROCESSNO_5.TabStop = Not value
            Me.PROCESSNO_6.TabStop = Not value
            Me.PROCESSNO_7.TabStop = Not value
        End Set
    End Property

    ''' <summary>
    ''' 工程No1〜7の個別設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ProcessNo1() As String
        Set(ByVal value As String)
            Me.PROCESSNO_1.Text = value
        End Set
        Get
            Return Me.PROCESSNO_1.Text
        End Get
    End Property
    Public Property ProcessNo2() As String
        Set(ByVal value As String)
            Me.PROCESSNO_2.Text = value
        End Set
        Get
            Return Me.PROCESSNO_2.Text
        End Get
    End Property
    Public Property ProcessNo3() As String
        Set(ByVal value As String)
            Me.PROCESSNO_3.Text = value
        End Set
        Get
            Return Me.PROCESSNO_3.Text
        End Get
    End Property
    Public Property ProcessNo4() As String
        Set(ByVal value As String)
            Me.PROCESSNO_4.Text = value
        End Set
        Get
            Return Me.PROCESSNO_4.Text
        End Get
    End Property
    Public Property ProcessNo5() As String
        Set(ByVal value As String)
            Me.PROCESSNO_5.Text = value
        End Set
        Get
            Return Me.PROCESSNO_5.Text
        End Get
    End Property
    Public Property ProcessNo6() As String
        Set(ByVal value As String)
            Me.PROCESSNO_6.Text = value
        End Set
        Get
            Return Me.PROCESSNO_6.Text
        End Get
    End Property
    Public Property ProcessNo7() As String
        Set(ByVal value As String)
            Me.PROCESSNO_7.Text = value
        End Set
        Get
            Return Me.PROCESSNO_7.Text
        End Get
    End Property

    ''' <summary>工程No1〜7を返す</summary>
    ''' <returns>工程No7桁分(String)</returns>
    ''' <remarks></remarks>
    Public Property ProcessNo() As String
        Get
            ' PadLeft(1) turns an empty box into one space and leaves longer text whole, so the
            ' result is exactly seven characters only when no box holds more than one. For
            ' example, boxes "1", "", "3", "4", "5", "6", "7" give "1 34567".
            Return Me.PROCESSNO_1.Text.PadLeft(1) & Me.PROCESSNO_2.Text.PadLeft(1) & Me.PROCESSNO_3.Text.PadLeft(1) & Me.PROCESSNO_4.Text.PadLeft(1) & Me.PROCESSNO_5.Text.PadLeft(1) & Me.PROCESSNO_6.Text.PadLeft(1) & Me.PROCESSNO_7.Text.PadLeft(1)
        End Get
        Set(ByVal value As String)
            ' value needs at least 7 characters or Substring throws, and characters after the 7th
            ' are dropped. A space is written as a space, so an empty box read as " " does not
            ' come back empty. Each changed box raises CODE_TextChanged, which moves focus only
            ' from the focused box.
            Me.PROCESSNO_1.Text = value.Substring(0, 1)
            Me.PROCESSNO_2.Text = value.Substring(1, 1)
            Me.PROCESSNO_3.Text = value.Substring(2, 1)
            Me.PROCESSNO_4.Text = value.Substring(3, 1)
            Me.PROCESSNO_5.Text = value.Substring(4, 1)
            Me.PROCESSNO_6.Text = value.Substring(5, 1)
            Me.PROCESSNO_7.Text = value.Substring(6, 1)
        End Set
    End Property

    Private Sub CODE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROCESSNO_1.TextChanged, PROCESSNO_2.TextChanged, PROCESSNO_3.TextChanged, PROCESSNO_4.TextChanged, PROCESSNO_5.TextChanged, PROCESSNO_6.TextChanged, PROCESSNO_7.TextChanged
        ' Text set by code into a box without focus moves nothing.
        If Not CType(sender, System.Windows.Forms.TextBox).Focused Then Return
        ' The flag set by PROCESSNO_KeyPress is cleared here, so it skips exactly one change.
        If keyClickFlg = True Then
            keyClickFlg = False
            Return
        End If

        If CType(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
            ' With tabStopOnly False, focus can step into boxes whose TabStop AllReadOnly cleared,
            ' or into any other control in order. With nested False, child containers are not
            ' entered, and the search wraps at the ends.
            Me.SelectNextControl(Me.ActiveControl, True, False, True, True)
        Else
            Me.SelectNextControl(Me.ActiveControl, False, False, True, True)
        End If
    End Sub

    Private Sub CODE_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PROCESSNO_1.MouseDown, PROCESSNO_2.MouseDown, PROCESSNO_3.MouseDown, PROCESSNO_4.MouseDown, PROCESSNO_5.MouseDown, PROCESSNO_6.MouseDown, PROCESSNO_7.MouseDown
        ' Every press selects the whole box, not only the first press after entry, so a click
        ' never leaves the caret inside existing text.
        CType(sender, System.Windows.Forms.TextBox).SelectAll()
        If System.Windows.Forms.Control.MouseButtons <> System.Windows.Forms.MouseButtons.None Then
            Me.mouceFlg = True
        End If
    End Sub

    Private Sub CODE_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROCESSNO_1.Enter, PROCESSNO_2.Enter, PROCESSNO_3.Enter, PROCESSNO_4.Enter, PROCESSNO_5.Enter, PROCESSNO_6.Enter, PROCESSNO_7.Enter
        ' Selecting all on entry makes the next typed character replace the content, which
        ' PROCESSNO_KeyPress then treats as an overwrite.
        CType(sender, System.Windows.Forms.TextBox).SelectAll()
        If System.Windows.Forms.Control.MouseButtons <> System.Windows.Forms.MouseButtons.None Then
            Me.mouceFlg = True
        End If
    End Sub

    Private Sub PROCESSNO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PROCESSNO_1.KeyPress, PROCESSNO_2.KeyPress, PROCESSNO_3.KeyPress, PROCESSNO_4.KeyPress, PROCESSNO_5.KeyPress, PROCESSNO_6.KeyPress, PROCESSNO_7.KeyPress
        ' Keys are not filtered in this class. A character typed over the selected text sets the
        ' flag, so overwriting keeps focus here.
        If CType(sender, System.Windows.Forms.TextBox).SelectionLength > 0 AndAlso Not Char.IsControl(e.KeyChar) Then
            ' Backspace counts as a control character, so it never sets the flag: backspacing a
            ' selected character empties the box, and CODE_TextChanged moves focus back.
            keyClickFlg = True
        End If
    End Sub

End Class
