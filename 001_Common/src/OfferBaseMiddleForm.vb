''' <summary>
''' Base form for the middle layout, built like the large one. On load it has both header controls
''' display the screen name, sets the second header row's visibility, and strips Close from the
''' system menu. Footer text goes through MessageDispFooter, and FormClosed calls
''' OfferHeaderModule.delGamen.
''' </summary>
Public Class OfferBaseMiddleForm

    Private Declare Function GetSystemMenu Lib "USER32.DLL" (ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    Private Declare Function RemoveMenu Lib "USER32.DLL" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    ''' <summary>
    ''' Win32 command ID for Close, plus the flag telling RemoveMenu that its position argument is a
    ''' command ID.
    ''' </summary>
    Private Shared SC_CLOSE As Integer = &HF060
    Private Shared MF_BYCOMMAND As Integer = &H0

    ''' <summary>
    ''' ヘッダー２行目を表示するかのフラグ値を公開するプロパティ（true表示 false非表示）
    ''' </summary>
    Public Property Header2Visible As Boolean = True

    Private Sub OfferBaseMiddleForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ''ヘッダーのメッセージ設定
        Me.OfferHeaderLinkMiddleControl.GamenNameDisp()
        Me.OfferHeaderMiddleControl.GamenNameDisp()
        ''ヘッダー２行目表示設定
        Label1.Visible = Header2Visible
        ' Label1 and the second header row follow Header2Visible only at load time, so the
        ' property must be set before the form is shown.
        Me.OfferHeaderMiddleControl.Visible = Header2Visible
        '閉じるボタンを非表示にする
        Dim hMenu As IntPtr = GetSystemMenu(Me.Handle, 0)
        RemoveMenu(hMenu, SC_CLOSE, MF_BYCOMMAND)
    End Sub
    ''' <summary>
    ''' フッターのメッセージを表示する
    ''' </summary>
    ''' <param name="message">フッターに表示するメッセージ</param>
    Public Sub MessageDispFooter(ByVal message As String)
        Me.OfferFooterMiddleControl.MessaegeDisp(message)
    End Sub

    ''' <summary>
    ''' フォームが閉じる時
    ''' </summary>
    Private Sub OfferBaseMiddleForm_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ''ログの画面項目の除去
        Call OfferHeaderModule.delGamen()

    End Sub

End Class
