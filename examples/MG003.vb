Imports Common

''' <summary>
''' 申出画面: 電算処理欄と審査画面への遷移、業務エラーのボタン
''' </summary>
Public Class MG003
    Inherits OfferBaseMiddleForm

    ''' <summary>
    ''' Both buttons sit side by side along the bottom, beneath the scrolling panel.
    ''' </summary>
    Private WithEvents NextButton As New Button With {.Text = "審査画面へ", .Location = New Point(560, 482), .Size = New Size(100, 30)}
    Private WithEvents ErrorButton As New Button With {.Text = "業務エラー", .Location = New Point(670, 482), .Size = New Size(100, 30)}

    Public Sub New()
        ' The panel starts below the header area at y = 82 and scrolls if the processing control
        ' is larger than 398 pixels.
        Dim panel As New Panel With {.Location = New Point(0, 82), .Size = New Size(784, 398), .AutoScroll = True}
        panel.Controls.Add(New ComputerProcessingH30Control)
        Controls.AddRange({panel, NextButton, ErrorButton})
    End Sub

    Private Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click
        ' The review screen opens modally, and Using disposes it once it is closed.
        Using screen As New SG0002
            screen.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ErrorButton_Click(sender As Object, e As EventArgs) Handles ErrorButton.Click
        ' The handler passes its own sender, its event arguments and its name to DoProc, together
        ' with the method that throws.
        DoProc(AddressOf RaiseBusinessError, sender, e, "ErrorButton_Click")
    End Sub

    Private Sub RaiseBusinessError(sender As Object, e As EventArgs)
        ' Always throws, so every click on this button produces the business error.
        Throw New BusinessException("申出番号が登録されていません。")
    End Sub

End Class
