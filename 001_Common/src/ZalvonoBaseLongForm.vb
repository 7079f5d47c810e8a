''' <summary>
''' Pins a Windows Forms window to a fixed 1024 by 1024 size and lays out a header control along its
''' top and a footer control along its bottom. On Load, and again on every Resize, the form goes
''' back to DefaultSize, and then ResizeHeader and ResizeFooter work out the two strips from the
''' form's outer size. At run time, Load registers the form's type name with ZalvonoHeaderModule and
''' takes the display name from it for the caption, the title label and the header. FormClosed
''' removes that registration. Derived forms call MessageDispFooter and ReplaceHeaderName to update
''' the footer text and the header name.
''' </summary>
Public Class ZalvonoBaseLongForm

    ''' <summary>
    ''' フォームの縁の長さ
    ''' </summary>
    Private Const FORM_WINDOW_OUTLINE_WIDTH As Integer = 19

    ''' <summary>
    ''' アイテム調整長さ
    ''' </summary>
    Private Const ITEM_HEIGHT_ADJUST As Integer = 12

    ''' <summary>
    ''' フォームのデフォルトサイズ
    ''' </summary>
    Protected Overrides ReadOnly Property DefaultSize() As Size
        Get
            ' Load and Resize both reset the form to this value, so it is the only size the form
            ' keeps at run time.
            Return New Size(1024, 1024)
        End Get
    End Property

    ''' <summary>
    ''' ウィンドウサイズの非表示化
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Overloads Property Size() As Size
        Get
            ' The Size, MaximumSize, MinimumSize and MaximizeBox overloads only pass through to
            ' the base form; with Browsable(False) they are hidden from the designer's property
            ' grid.
            Return MyBase.Size
        End Get
        Set(ByVal value As Size)
            MyBase.Size = value
        End Set
    End Property

    ''' <summary>
    ''' ウィンドウ最大サイズの非表示化
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Overloads Property MaximumSize() As Size
        Get
            Return MyBase.MaximumSize
        End Get
        Set(ByVal value As Size)
            MyBase.MaximumSize = value
        End Set
    End Property

    ''' <summary>
    ''' ウィンドウ最小サイズの非表示化
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Overloads Property MinimumSize() As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal value As Size)
            MyBase.MinimumSize = value
        End Set
    End Property

    ''' <summary>
    ''' 最大化ボタンの非表示化
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    <System.ComponentModel.DefaultValue(False)>
    Public Overloads Property MaximizeBox() As Boolean
        Get
            ' DefaultValue(False) only tells the designer which value needs no serialization; it
            ' does not set MaximizeBox itself.
            Return MyBase.MaximizeBox
        End Get
        Set(ByVal value As Boolean)
            MyBase.MaximizeBox = value
        End Set
    End Property

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub ZalvonoBaseLongForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'デフォルトサイズへ変更
        Me.Size = Me.DefaultSize
        ' Registration and the name lookups run only outside the designer, but the layout below
        ' runs in both cases.
        If (Me.DesignMode = False) Then
            'ヘッダーモジュールへフォーム名登録
            ZalvonoHeaderModule.setZalvonoGamen(Me.GetType.Name)

            'フォーム名を設定
            Me.Text = ZalvonoHeaderModule.getZalvonoGamenName(Me.GetType.Name)
            ' The caption and the title label get the same display name.
            Me.lblFormTitle.Text = ZalvonoHeaderModule.getZalvonoGamenName(Me.GetType.Name)
            FormHeader.GamenNameDisp()
        End If

        'ヘッダー・フッター基のサイズをフォームに合わせる
        ResizeHeader()
        ResizeFooter()
    End Sub

    ''' <summary>
    ''' フォームクロースイベント
    ''' </summary>
    Private Sub ZalvonoBaseLongForm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'フォーム名削除
        ZalvonoHeaderModule.delZalvonoGamen()
    End Sub

    ''' <summary>
    ''' フォームリサイズ
    ''' </summary>
    Private Sub ZalvonoBaseLongForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'ウィンドウサイズ整列・・・ユーザーの任意でリサイズされる？
        Me.Size = Me.DefaultSize
        'ヘッダー・フッター基のサイズをフォームに合わせる
        ResizeHeader()
        ' This runs after the size reset, so both strips are computed from 1024 by 1024; setting
        ' Size to the value it already has raises no new Resize, so the handler does not loop.
        ResizeFooter()
    End Sub

    ''' <summary>
    ''' ヘッダー基サイズ整列
    ''' </summary>
    Private Sub ResizeHeader()
        'ヘッダー位置
        FormHeader.Top = 10
        ' The width leaves 19 pixels for the window border: with the 1024 default, the header is
        ' 1005 wide.
        FormHeader.Left = 1
        'ヘッダー横
        FormHeader.Width = Me.Width - FORM_WINDOW_OUTLINE_WIDTH
    End Sub

    ''' <summary>
    ''' フッター基サイズ整列
    ''' </summary>
    Private Sub ResizeFooter()
        'フッター位置
        FormFooter.Top = Me.Height - FORM_WINDOW_OUTLINE_WIDTH - FormFooter.Height - ITEM_HEIGHT_ADJUST
        ' Top puts the footer above the border and a 12 pixel margin: for a footer 40 pixels high,
        ' 1024 - 19 - 40 - 12 = 953.
        FormFooter.Left = 1
        'フッター横
        FormFooter.Width = Me.Width - FORM_WINDOW_OUTLINE_WIDTH
    End Sub

    ''' <summary>
    ''' フッターへメッセージ表示
    ''' </summary>
    Public Sub MessageDispFooter(ByVal message As String)
        ' The message goes to the footer control unchanged.
        FormFooter.MessaegeDisp(message)
    End Sub

    ''' <summary>
    ''' フォームヘッダー名置換・表示
    ''' </summary>
    Protected Sub ReplaceHeaderName(ByVal gamenName As String)
        'フォーム名を設定
        ZalvonoHeaderModule.replaceGamenName(gamenName)
        ' The name held by ZalvonoHeaderModule is replaced first and the header redisplays it
        ' afterwards, so the header shows the new name.
        FormHeader.GamenNameDisp()
    End Sub
End Class
