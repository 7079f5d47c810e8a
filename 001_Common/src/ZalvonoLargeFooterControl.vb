''' <summary>
''' Footer control that handles ListBox1 selection changes with an empty handler.
''' </summary>
Public Class ZalvonoLargeFooterControl
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
