''' <summary>
''' Header that shows screen names in seven labels. GamenNameDisp clears every label, then fills
''' labels 1 to the largest key from the dictionary. Only the label at the largest key minus one is
''' blue and enabled.
''' </summary>
Public Class ZalvonoHeaderControl

    ''' <summary>
    ''' Index 0 stays unused, so label slots match dictionary keys 1 to 7.
    ''' </summary>
    Private Lbl_Windows(7) As Label

    ''' <summary>
    ''' 画面名表示処理（ヘッダー）
    ''' </summary>
    ''' <param name="GamenList">表示すべき画面の情報</param>
    Public Sub GamenNameDisp(ByRef GamenList As Dictionary(Of Integer, String))

        Lbl_Windows(1) = Lbl_Window1
        Lbl_Windows(2) = Lbl_Window2
        Lbl_Windows(3) = Lbl_Window3
        Lbl_Windows(4) = Lbl_Window4
        Lbl_Windows(5) = Lbl_Window5
        Lbl_Windows(6) = Lbl_Window6
        Lbl_Windows(7) = Lbl_Window7

        Lbl_Windows(1).Text = ""
        Lbl_Windows(2).Text = ""
        Lbl_Windows(3).Text = ""
        Lbl_Windows(4).Text = ""
        Lbl_Windows(5).Text = ""
        Lbl_Windows(6).Text = ""
        Lbl_Windows(7).Text = ""


        ' Keys must cover every integer from 1 to their maximum, which must be at most 7. With
        ' keys 1 to 3, labels 1 to 3 are filled and label 2 turns blue.
        For i = 1 To GamenList.Keys.Max

            Lbl_Windows(i).Text = GamenList(i)

            If GamenList.Keys.Max - 1 = i Then
                Lbl_Windows(GamenList.Keys.Max - 1).ForeColor = Color.Blue
                Lbl_Windows(GamenList.Keys.Max - 1).Enabled = True
            Else
                Lbl_Windows(i).ForeColor = Color.Black
                Lbl_Windows(i).Enabled = False
            End If

        Next

    End Sub

    Private Sub Lbl_Window2_Click(sender As Object, e As EventArgs) Handles Lbl_Window2.Click
        MsgBox("OK")
    End Sub
End Class
