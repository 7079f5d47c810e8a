''' <summary>
''' Shows the given message text in the footer label of this control.
''' </summary>
Public Class OfferFooterLargeControl
    Public Sub MessaegeDisp(Message As String)
        Me.Lbl_Footer.Text = Message
    End Sub
End Class
