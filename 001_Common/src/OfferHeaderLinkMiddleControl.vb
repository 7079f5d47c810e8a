''' <summary>
''' Shows the screen names held in GamenList as a breadcrumb across two link labels, along with the
''' version text. It also closes the active form when either label is clicked. GamenNameDisp fills
''' the label array and leaves only the last entry blue and enabled, so that is the only link a user
''' can click.
''' </summary>
Public Class OfferHeaderLinkMiddleControl

    ''' <summary>
    ''' Holds five slots (0 to 4); index 0 is never used, and GamenNameDisp assigns only slots 1 and
    ''' 2.
    ''' </summary>
    Private Lbl_Windows(4) As LinkLabel

    Public Sub GamenNameDisp()

        ' Only slots 1 and 2 are filled, so GamenList may hold at most two entries.
        Lbl_Windows(1) = Lbl_Window1
        Lbl_Windows(2) = Lbl_Window2
        Lbl_Version.Text = Version

        Lbl_Windows(1).Text = ""
        Lbl_Windows(2).Text = ""

        Const YAJIRUSI As String = "＞"

        Dim inputWindowName As String = ""

        ' Both labels were already blanked above, so a Nothing list leaves the breadcrumb empty.
        If GamenList Is Nothing Then Return
        Dim loopLinkNo As Integer = 1
        For Each linkNo As String In GamenList.Keys
            inputWindowName = GamenList(linkNo)
            ' Two entries A and B show as "A" and "＞B".
            Lbl_Windows(loopLinkNo).Text = If(loopLinkNo > 1, YAJIRUSI, "") & inputWindowName
            ' The last key is the current screen; with two keys, the second pass has loopLinkNo 2,
            ' which equals Count 2.
            If GamenList.Keys.Count = loopLinkNo Then
                '現在の表示画面は青文字、有効にしておく
                Lbl_Windows(loopLinkNo).ForeColor = Color.Blue
                Lbl_Windows(loopLinkNo).Enabled = True
            Else
                ' Earlier entries are disabled, so clicking them does nothing.
                Lbl_Windows(loopLinkNo).ForeColor = Color.Black
                Lbl_Windows(loopLinkNo).Enabled = False
            End If
            loopLinkNo += 1
        Next

    End Sub

    ''' <summary>
    ''' Both labels share this handler, but only the enabled last entry can raise it.
    ''' </summary>
    Private Sub lbl_window1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lbl_Window2.LinkClicked, Lbl_Window1.LinkClicked
        '現在の画面を閉じます
        Form.ActiveForm.Close()
    End Sub

End Class
