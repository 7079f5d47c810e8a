''' <summary>
''' Builds a breadcrumb of screen names in two link labels, showing the version from
''' OfferHeaderModule alongside it. GamenNameDisp rebinds the label array, clears both labels, then
''' writes one entry of OfferHeaderModule.GamenList per label in key order. Only the last entry
''' stays clickable, and clicking either label closes the active form.
''' </summary>
Public Class OfferHeaderControl1
    ''' <summary>
    ''' Index 0 is unused, and GamenNameDisp fills slots 1 and 2 on each call.
    ''' </summary>
    Private Lbl_Windows(4) As System.Windows.Forms.LinkLabel

    Public Sub GamenNameDisp()
        Dim i As Integer

        Lbl_Windows(1) = Lbl_Window1
        Lbl_Windows(2) = Lbl_Window2

        'バージョンの表示
        Lbl_Version.Text = OfferHeaderModule.Version

        '画面遷移リストの初期化
        Lbl_Windows(1).Text = ""
        Lbl_Windows(2).Text = ""

        '画面名とコントロールの関連付け
        Dim seq As String = "＞"
        Dim keyname As String = ""
        If OfferHeaderModule.GamenList Is Nothing = False Then
            i = 1
            For Each key As String In OfferHeaderModule.GamenList.Keys
                keyname = OfferHeaderModule.GamenList.Item(key)
                ' Entries after the first get the "＞" prefix. For example, two entries A and B
                ' show "A" and "＞B".
                Lbl_Windows(i).Text = If(i > 1, seq & keyname, keyname)
                ' Only the final key, where i equals the key count, is shown as an enabled blue
                ' link. Earlier entries are black and disabled.
                If OfferHeaderModule.GamenList.Keys.Count = i Then
                    Lbl_Windows(i).ForeColor = System.Drawing.Color.Blue
                    Lbl_Windows(i).Enabled = True
                Else
                    Lbl_Windows(i).ForeColor = System.Drawing.Color.Black
                    Lbl_Windows(i).Enabled = False
                End If

                i += 1
            Next
        End If

    End Sub

    Private Sub lbl_window1_linkclicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lbl_Window1.LinkClicked, Lbl_Window2.LinkClicked
        ' Either link closes whichever form is currently active.
        System.Windows.Forms.Form.ActiveForm.Close()
    End Sub
End Class
