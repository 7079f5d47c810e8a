' Exception type that carries a Boolean result flag and a result message beside the standard
' exception data. Callers set and read both through properties, and each constructor fills a
' different part.
Imports System.Runtime.Serialization

Public Class BusinessException
    Inherits Exception

    Private _result As Boolean
    Private _resultMessage As String

    Property result() As Boolean
        Get
            Return _result
        End Get
        Set(ByVal value As Boolean)
            _result = value
        End Set
    End Property

    Property resultMessage() As String
        Get
            Return _resultMessage
        End Get
        Set(ByVal value As String)
            _resultMessage = value
        End Set
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The text goes only to resultMessage, so the inherited Message keeps the base default text.
    ''' </summary>
    Public Sub New(ByVal _resultMessage As String)
        Me.resultMessage = _resultMessage
    End Sub

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub

    Public Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)
    End Sub

End Class
