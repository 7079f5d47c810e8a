' Input control of three digit-only text boxes that move focus on their own. A box that gets text
' passes focus forward, one that is emptied passes it back, and entering a box selects its
' contents. KeyPress handlers filter keys and set a flag that tells TextChanged to skip one focus
' move. Enter and MouseDown share a second flag so a mouse click keeps the selection.
Imports System.Windows.Forms

Public Class YotoCodeInputControl

    Private mouceFlg As Boolean = False

    Private keyClickFlg As Boolean = False

    ''' <summary>
    ''' Read-only boxes are also taken out of the tab order.
    ''' </summary>
    Public WriteOnly Property AllReadOnly As Boolean
        Set(value As Boolean)
            YOTOCODE_1.ReadOnly = value
            YOTOCODE_2.ReadOnly = value
            YOTOCODE_3.ReadOnly = value
            YOTOCODE_1.TabStop = Not value
            YOTOCODE_2.TabStop = Not value
            YOTOCODE_3.TabStop = Not value
        End Set
    End Property

    Public Property YotoCode1 As String
        Get
            Return YOTOCODE_1.Text
        End Get
        Set(value As String)
            YOTOCODE_1.Text = value
        End Set
    End Property

    Public Property YotoCode2 As String
        Get
            Return YOTOCODE_2.Text
        End Get
        Set(value As String)
            YOTOCODE_2.Text = value
        End Set
    End Property

    Public Property YotoCode3 As String
        Get
            Return YOTOCODE_3.Text
        End Get
        Set(value As String)
            YOTOCODE_3.Text = value
        End Set
    End Property

    Private Sub ZeroToNine_KeyPress(sender As Object, e As KeyPressEventArgs) Handles YOTOCODE_1.KeyPress, YOTOCODE_2.KeyPress, YOTOCODE_3.KeyPress

        ' Only digits and Backspace pass; any other key is swallowed by marking it handled.
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso e.KeyChar <> vbBack Then
            e.Handled = True
            Return
        End If
        ' A 0 typed into box 2 while box 1 holds 0 limits box 3 to 1 to 9 and clears a 0 already
        ' there. Any other key in box 2 brings back 0 to 9.
        If e.KeyChar = "0"c AndAlso Me.ActiveControl.Name.Equals(YOTOCODE_2.Name) AndAlso "0".Equals(YOTOCODE_1.Text) Then
            If "0".Equals(YOTOCODE_3.Text) Then
                YOTOCODE_3.Text = String.Empty
            End If
            ' Both handlers are removed before one is added, so box 3 never holds two filters
            ' however often box 2 is typed in.
            RemoveHandler YOTOCODE_3.KeyPress, AddressOf OneToNine_KeyPress
            RemoveHandler YOTOCODE_3.KeyPress, AddressOf ZeroToNine_KeyPress
            AddHandler YOTOCODE_3.KeyPress, AddressOf OneToNine_KeyPress
        ElseIf Me.ActiveControl.Name.Equals(YOTOCODE_2.Name) Then
            RemoveHandler YOTOCODE_3.KeyPress, AddressOf OneToNine_KeyPress
            RemoveHandler YOTOCODE_3.KeyPress, AddressOf ZeroToNine_KeyPress
            AddHandler YOTOCODE_3.KeyPress, AddressOf ZeroToNine_KeyPress
        End If
        ' A key typed over the selected text of a box makes the next TextChanged skip the focus
        ' move.
        If CType(sender, TextBox).SelectionLength > 0 AndAlso e.KeyChar <> vbBack Then keyClickFlg = True

    End Sub

    Private Sub OneToNine_KeyPress(sender As Object, e As KeyPressEventArgs)
        If (e.KeyChar < "1"c OrElse "9"c < e.KeyChar) AndAlso e.KeyChar <> vbBack Then
            e.Handled = True
            Return
        End If
        If CType(sender, TextBox).SelectionLength > 0 AndAlso e.KeyChar <> vbBack Then keyClickFlg = True
    End Sub

    ''' <summary>
    ''' Non-empty text moves forward, empty text moves backward; the flag suppresses this once.
    ''' Text set by code into a box without focus moves nothing.
    ''' </summary>
    Private Sub CODE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YOTOCODE_2.TextChanged, YOTOCODE_1.TextChanged, YOTOCODE_3.TextChanged
        If Not CType(sender, TextBox).Focused Then Return
        If keyClickFlg Then
            keyClickFlg = False
            Return
        End If
        ' The wrap argument keeps the move inside this control's own children. Because tabStopOnly
        ' is False, read-only boxes are not skipped.
        If CType(sender, TextBox).Text.Length > 0 Then Me.SelectNextControl(Me.ActiveControl, True, False, True, True) _
        Else Me.SelectNextControl(Me.ActiveControl, False, False, True, True)
    End Sub

    Private Sub CODE_MouseDown(sender As Object, e As MouseEventArgs) Handles YOTOCODE_1.MouseDown, YOTOCODE_2.MouseDown, YOTOCODE_3.MouseDown
        If mouceFlg Then
            CType(sender, TextBox).SelectAll()
            mouceFlg = False
        End If
    End Sub

    Private Sub CODE_Enter(sender As Object, e As EventArgs) Handles YOTOCODE_1.Enter, YOTOCODE_2.Enter, YOTOCODE_3.Enter
        CType(sender, TextBox).SelectAll()
        ' The flag marks focus that arrived with a mouse button down, so the next MouseDown
        ' selects all again once.
        If (MouseButtons <> MouseButtons.None) Then
            mouceFlg = True
        End If
    End Sub

End Class
