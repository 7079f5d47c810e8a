''' <summary>
''' Declares a header control class with no members of its own.
''' </summary>
Public Class ZalvonoLargeHeaderControl

End Class
