''' <summary>
''' Plain holder for a company's number, name, address, representative title and name.
''' </summary>
Public Class HojinInfoModel

    Public Property HojinNo As String

    Public Property HojinName As String
    Public Property Address As String
    Public Property Yakusyoku As String
    Public Property DaiShimei As String

End Class
