' Shows the message passed in by reference in the footer label.
Option Explicit On

Public Class ZalvonoFooterControl
    Public Sub MessaegeDisp(ByRef Message As String)
        '引数のメッセージ
        Me.Lbl_Footer.Text = Message
    End Sub
End Class
