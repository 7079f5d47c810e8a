Imports Common

''' <summary>
''' 審査画面（審査システムメインメニュー）
''' </summary>
Public Class SG0002
    Inherits ZalvonoBaseMiddleForm

    ''' <summary>
    ''' Shown fires only on the first display, so the footer message is set once.
    ''' </summary>
    Private Sub SG0002_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MessageDispFooter("審査画面を開きました。")
    End Sub

End Class
