''' <summary>
''' Shared screen-name state kept as a stack inside a dictionary whose largest integer key is the
''' top. setZalvonoGamen pushes the name Constants.EXAMINATION_GAMEN gives for an ID,
''' replaceGamenName overwrites the top, and delZalvonoGamen removes it; the last two do nothing
''' when empty. Keys are reused after a pop, so {1, 2} popped and pushed again is {1, 2} again.
''' getZalvonoGamenName returns an empty string for unknown IDs, and ZalvonoPcId is a plain stored
''' string.
''' </summary>
Public Module ZalvonoHeaderModule
    ''' 個人情報考査ログ出力用の情報を保持する

    Private _zalvonoGamenList As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)()
    Private _zalvonoPcId As String = String.Empty

    ReadOnly Property ZalvonoGamenList As Dictionary(Of Integer, String)
        Get
            Return _zalvonoGamenList
        End Get
    End Property

    ''処理画面名称を設定します（パラメータは処理画面ID）。
    Public Sub setZalvonoGamen(ByVal gamenId As String)
        ' New key is the current maximum + 1, or 1 when empty. Unlike getZalvonoGamenName, gamenId is
        ' not checked here.
        If _zalvonoGamenList.Keys.Count > 0 Then
            _zalvonoGamenList.Add(System.Linq.Enumerable.Max(_zalvonoGamenList.Keys) + 1, Constants.EXAMINATION_GAMEN(gamenId))
        Else
            _zalvonoGamenList.Add(1, Constants.EXAMINATION_GAMEN(gamenId))
        End If
    End Sub

    ''メッセージが出たなどで処理画面が開いていない時の名称の置き換えを行います
    Public Sub replaceGamenName(ByVal gamenName As String)
        If _zalvonoGamenList.Keys.Count > 0 Then
            _zalvonoGamenList(System.Linq.Enumerable.Max(_zalvonoGamenList.Keys)) = gamenName
        End If
    End Sub

    ''処理画面名称を終了します。
    Public Sub delZalvonoGamen()
        If _zalvonoGamenList.Keys.Count > 0 Then
            _zalvonoGamenList.Remove(System.Linq.Enumerable.Max(_zalvonoGamenList.Keys))
        End If
    End Sub

    ''処理コードから処理画面名称を取得します。
    Public Function getZalvonoGamenName(ByVal gamenId As String) As String
        Dim zalvonoGamenName As String = String.Empty
        If Constants.EXAMINATION_GAMEN.Keys.Contains(gamenId) Then
            zalvonoGamenName = Constants.EXAMINATION_GAMEN(gamenId)
        End If
        Return zalvonoGamenName
    End Function


    Property ZalvonoPcId As String
        Get
            Return _zalvonoPcId
        End Get
        Set
            _zalvonoPcId = value
        End Set
    End Property

End Module
