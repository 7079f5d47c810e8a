''' <summary>
''' When focus leaves, non-empty text shorter than MaxLength is left-padded with zeros, so MaxLength
''' 5 turns "42" into "00042".
''' </summary>
Public Class NumStringInput


    ''' <summary>
    ''' フォーカス移動時の処理
    ''' </summary>
    Private Sub NumStringInput_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave

        '入力文字数がMaxLengthに満たない&未入力の状態ではない
        If Len(Me.Text) < Me.MaxLength And Len(Me.Text) Then
            '入力された文字列の前に「0」を付加してMaxLength分の文字列とする
            Me.Text = Me.Text.PadLeft(Me.MaxLength, "0")
        End If

    End Sub

End Class
