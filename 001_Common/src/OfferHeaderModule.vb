Imports System.Web

''' <summary>
''' オファーヘッダーモジュール
''' </summary>
Public Module OfferHeaderModule

#Region "プライベート変数"

    ''' <summary>
    ''' 現在の画面一覧
    ''' </summary>
    Private _gamenList As New Dictionary(Of Integer, String)

    ''' <summary>
    ''' オファーシステムバージョン
    ''' </summary>
    Private _version As String = "Version：" & Constants.OFFER_VERSION

    ''' <summary>
    ''' 年
    ''' </summary>
    Private _year As String = String.Empty

    ''' <summary>
    ''' 月
    ''' </summary>
    Private _month As String = String.Empty

    ''' <summary>
    ''' 模試申込社コード
    ''' </summary>
    Private _kaiCode As String = String.Empty

    ''' <summary>
    ''' 模試申込社名
    ''' </summary>
    Private _hojinName As String = String.Empty

    ''' <summary>
    ''' 担当者コード
    ''' </summary>
    Private _tantoCode As String = String.Empty

    ''' <summary>
    ''' 担当者名
    ''' </summary>
    Private _tantoName As String = String.Empty

    ''' <summary>
    ''' PCID
    ''' </summary>
    Private _pcId As String = String.Empty

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 現在の画面一覧
    ''' </summary>
    Public ReadOnly Property GamenList() As Dictionary(Of Integer, String)
        Get
            ' Module state is shared by every screen in the process. The caller receives the live
            ' dictionary, not a copy.
            Return _gamenList
        End Get
    End Property

    ''' <summary>
    ''' オファーシステムのバージョン
    ''' </summary>
    Public ReadOnly Property Version() As String
        Get
            Return _version
        End Get
    End Property

    ''' <summary>
    ''' 年度
    ''' </summary>
    Public ReadOnly Property Nengetsu() As String
        Get
            ' Before SetNengetsu is called, this returns just 年月度.
            Return _year & "年" & _month & "月度"
        End Get
    End Property

    ''' <summary>
    ''' 模試申込社
    ''' </summary>
    Public ReadOnly Property Moshidesha() As String
        Get
            Return _kaiCode & _hojinName
        End Get
    End Property

    ''' <summary>
    ''' 担当者名
    ''' </summary>
    Public ReadOnly Property Tantosha() As String
        Get
            ' There is no separator between code and name. For example, 001 and X give 001X.
            Return _tantoCode & _tantoName
        End Get
    End Property

    ''' <summary>
    ''' 担当者
    ''' </summary>
    Public ReadOnly Property TantoCode() As String
        Get
            Return _tantoCode
        End Get
    End Property

    ''' <summary>
    ''' PCID
    ''' </summary>
    Public Property PcId() As String
        Get
            Return _pcId
        End Get

        Set(value As String)
            ' PcId is the only header value set directly. The others are set in pairs through the
            ' Set methods.
            _pcId = value

        End Set

    End Property

#End Region

    ''' <summary>
    ''' 画面遷移状態を設定する
    ''' </summary>
    ''' <param name="gamenId">画面ID</param>
    Public Sub setGamen(gamenId As String)

        If _gamenList.Keys.Count > 0 Then

            ' The new key is the highest key plus one. With keys 1, 2 and 3, calling delGamen then
            ' setGamen gives key 3 again.
            _gamenList.Add(_gamenList.Keys.Max + 1, Constants.OFFER_GAMEN(gamenId))

        Else

            _gamenList.Add(1, Constants.OFFER_GAMEN(gamenId))

        End If

    End Sub

    ''' <summary>
    ''' 画面遷移状態を1つ戻す
    ''' </summary>
    Public Sub delGamen()

        If _gamenList.Keys.Count > 0 Then

            ' Removes the most recently added screen. An empty list is left unchanged.
            _gamenList.Remove(_gamenList.Keys.Max)


        End If

    End Sub

    ''' <summary>
    ''' 年月度
    ''' </summary>
    ''' <param name="year">模試開催年</param>
    ''' <param name="month">模試開催月</param>
    Public Sub SetNengetsu(year As String, month As String)

        _year = year
        _month = month

    End Sub

    ''' <summary>
    ''' 模試申込社
    ''' </summary>
    ''' <param name="kaiCode">模試申込社コード</param>
    ''' <param name="hojinName">模試申込社名</param>
    Public Sub SetMoshidesha(kaiCode As String, hojinName As String)

        _kaiCode = kaiCode
        _hojinName = hojinName

    End Sub

    ''' <summary>
    ''' 担当者
    ''' </summary>
    ''' <param name="tantoCode">担当者コード</param>
    ''' <param name="tantoName">担当者名</param>
    Public Sub SetTantosha(tantoCode As String, tantoName As String)

        _tantoCode = tantoCode
        _tantoName = tantoName

    End Sub

End Module
